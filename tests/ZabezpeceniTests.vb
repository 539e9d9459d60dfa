Imports System.IO
Imports Xunit

Public Class ZabezpeceniTests
    Private Shared Function NováSložka(název As String) As String
        ' Gives a fresh, empty folder in the temp directory per name. Leftovers from earlier runs
        ' are deleted recursively first, and the full path is returned.
        Dim cesta = Path.Combine(Path.GetTempPath(), "gpc-test-" & název)
        If Directory.Exists(cesta) Then Directory.Delete(cesta, True)
        Return Directory.CreateDirectory(cesta).FullName
    End Function

    <Fact>
    Public Sub Složka_PřesunANalezeníPoRestartu()
        Dim cíl = NováSložka("presun")
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage5
                        ' KryptonButton31 is disabled until KryptonRadioButton2 is checked.
                        Assert.False(f.KryptonButton31.Enabled)
                        f.KryptonRadioButton2.Checked = True
                        Assert.True(f.KryptonButton31.Enabled)
                        f.tbNewPath.Text = cíl
                        ' KryptonButton32 must move the file rather than copy it: it appears in
                        ' the new folder, disappears from the program folder, and lblAktualPath
                        ' shows the new folder.
                        Klik(f.KryptonButton32)
                        Assert.True(File.Exists(Path.Combine(cíl, "Hesla.gpc")))
                        Assert.False(File.Exists(Path.Combine(Složka, "Hesla.gpc")))
                        Assert.Equal(cíl, f.lblAktualPath.Text)
                    End Sub)
        ' The old file is gone, so the second form can only reach the password entry panel if the
        ' new location was stored. The correct password must then open the data there.
        NaFormuláři(Sub(f)
                        Assert.True(f.panHesloVstup.Visible)
                        Přihlásit(f, "h")
                        Assert.True(f.XtraTabPage2.PageEnabled)
                    End Sub, zachovatData:=True)
    End Sub

    <Fact>
    Public Sub Složka_SDatyNabídneNahraditANapojit()
        ' The first form creates a file with its own password and copies it into cizí. This gives
        ' a target folder that already holds data.
        Dim cizí = NováSložka("cizi")
        NaFormuláři(Sub(f)
                        Vytvořit(f, "cizi")
                        File.Copy(Path.Combine(Složka, "Hesla.gpc"), Path.Combine(cizí, "Hesla.gpc"))
                    End Sub)
        ' This form and the third one run without zachovatData, so the program folder is reset
        ' each time. cizí is not touched by VyčistitData and keeps its file.
        NaFormuláři(Sub(f)
                        Vytvořit(f, "moje")
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage5
                        f.KryptonRadioButton2.Checked = True
                        f.tbNewPath.Text = cizí
                        Klik(f.KryptonButton32)
                        ' Because the target already holds Hesla.gpc, KryptonButton33 and
                        ' KryptonButton34 must both appear.
                        Assert.True(f.KryptonButton33.Visible And f.KryptonButton34.Visible)
                        ' After KryptonButton34, login uses the file in cizí: the local password
                        ' must be refused with one window and only that file's password must open
                        ' it.
                        Klik(f.KryptonButton34)
                        Assert.True(f.panHesloVstup.Visible)
                        Assert.Single(Dialogy(Sub() Přihlásit(f, "moje")))
                        Přihlásit(f, "cizi")
                        Assert.True(f.XtraTabPage2.PageEnabled)
                    End Sub)
        NaFormuláři(Sub(f)
                        Vytvořit(f, "moje")
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage5
                        f.KryptonRadioButton2.Checked = True
                        f.tbNewPath.Text = cizí
                        Klik(f.KryptonButton32)
                        ' KryptonButton33 instead keeps the local data. After logging out and in
                        ' again, the local password must work and lblAktualPath must show cizí.
                        Klik(f.KryptonButton33)
                        Assert.False(f.KryptonButton33.Visible)
                        Klik(f.KryptonButton3)
                        Přihlásit(f, "moje")
                        Assert.True(f.XtraTabPage2.PageEnabled)
                        Assert.Equal(cizí, f.lblAktualPath.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExportImportJinýSoubor_PřidáJenNovéNázvyAŠpatnéHesloOdmítne()
        ' Each NováSložka call empties the folder, so the export file is new for this run.
        Dim export = Path.Combine(NováSložka("export"), "export.gpc")
        NaFormuláři(Sub(f)
                        Vytvořit(f, "prvni")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Záznam(f, "Banka", "petr", "p2", "Finance")
                        Potvrdit(f, "prvni")
                        ' Dialogy gives the export path as the answer to the window opened by
                        ' KryptonButton30.
                        Dialogy(Sub() Klik(f.KryptonButton30), export)
                        Assert.True(File.Exists(export))
                    End Sub)
        NaFormuláři(Sub(f)
                        Vytvořit(f, "druhe")
                        Záznam(f, "Pošta", "jiny", "x", "Web")
                        Potvrdit(f, "druhe")
                        ' With the wrong password, the import must raise three windows in total,
                        ' and saveNowChanges must stay "0", meaning nothing was imported.
                        Assert.Equal(3, Dialogy(Sub() Klik(f.KryptonButton29), export, "spatne").Count)
                        Assert.Equal("0", f.saveNowChanges.Text)
                        ' With the correct password, only the title not yet present is added, so
                        ' the counter becomes "1". Each of the two titles then appears exactly
                        ' once.
                        Dialogy(Sub() Klik(f.KryptonButton29), export, "prvni")
                        Assert.Equal("1", f.saveNowChanges.Text)
                        Dim tituly = f.lbZáznamy.Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)()).Select(Function(n) n.Text)
                        Assert.Equal({"Banka", "Pošta"}, tituly.OrderBy(Function(t) t).ToArray())
                        ' The record at this tree position keeps its local user name, so an
                        ' existing title is not overwritten by the import.
                        f.lbZáznamy.SelectedNode = f.lbZáznamy.Nodes(1).Nodes(0)
                        Assert.Equal("jiny", f.tbUsername.Text)
                        ' KryptonButton2 with the same file and password must open that file
                        ' instead. The same tree position then shows the exported record's user
                        ' name.
                        Dialogy(Sub() Klik(f.KryptonButton2), export, "prvni")
                        f.lbZáznamy.SelectedNode = f.lbZáznamy.Nodes(1).Nodes(0)
                        Assert.Equal("jan", f.tbUsername.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Zálohy_ObnovaVrátíStavAOdstraněníZmizíZeSeznamu()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Potvrdit(f, "h")
                        ' The first save creates one backup.
                        Assert.Equal(1, f.lbListZáloh.Items.Count)
                        Záznam(f, "Banka", "petr", "p2", "Finance")
                        f.chbAutoBackUp.Checked = False
                        Potvrdit(f, "h")
                        ' With chbAutoBackUp cleared, a second save must not add a backup.
                        Assert.Equal(1, f.lbListZáloh.Items.Count)
                        Klik(f.KryptonButton9)
                        Klik(f.btnTop1)
                        f.lbListZáloh.SelectedIndex = 0
                        ' KryptonButton10 restores the selected backup, and login is needed again
                        ' afterwards. Only the "Web" category may remain, which is the state of
                        ' the first save.
                        Klik(f.KryptonButton10)
                        Přihlásit(f, "h")
                        Assert.False(f.TopPanel.Visible)
                        Assert.Equal({"Web"}, f.lbZáznamy.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                        For i = 1 To 10
                            Klik(f.KryptonButton40)
                        Next
                        ' The count is 1 + 10 = 11 after ten clicks of KryptonButton40.
                        ' lblMnohoZáloh must be shown at 11 and hidden again once the count drops
                        ' to 10.
                        Assert.Equal(11, f.lbListZáloh.Items.Count)
                        Assert.True(f.lblMnohoZáloh.Visible)
                        f.lbListZáloh.SelectedIndex = 0
                        ' KryptonButton28 asks for confirmation. The answer "Ne" must keep all 11
                        ' backups, and "Ano" below removes the selected one.
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton28), "Ne"))
                        Assert.Equal(11, f.lbListZáloh.Items.Count)
                        f.lbListZáloh.SelectedIndex = 0
                        Dialogy(Sub() Klik(f.KryptonButton28), "Ano")
                        Assert.Equal(10, f.lbListZáloh.Items.Count)
                        Assert.False(f.lblMnohoZáloh.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub JinýSoubor_UkážeSvouSložkuASvéZálohy()
        Dim jiná = NováSložka("jiny")
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Potvrdit(f, "h")
                        Assert.Equal(1, f.lbListZáloh.Items.Count)
                        File.Copy(Path.Combine(Složka, "Hesla.gpc"), Path.Combine(jiná, "Hesla.gpc"))
                        KlikOdkaz(f.btnSearch)
                        ' Opening the copy through KryptonButton2 with its password must clear the
                        ' editor and the search list. The path label must show the copy's folder
                        ' and the backup list must show that folder's backups, of which there are
                        ' none, even though the program folder has one.
                        Dialogy(Sub() Klik(f.KryptonButton2), Path.Combine(jiná, "Hesla.gpc"), "h")
                        Assert.Equal("", f.tbUsername.Text)
                        Assert.Empty(f.lbSearch.Items)
                        Assert.Equal(jiná, f.lblAktualPath.Text)
                        Assert.Equal(0, f.lbListZáloh.Items.Count)
                    End Sub)
    End Sub
End Class
