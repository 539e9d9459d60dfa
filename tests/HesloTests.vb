Imports System.IO
Imports Xunit

''' <summary>
''' Password tests. Each Fact runs its body through NaFormuláři on the shared window thread. A
''' second NaFormuláři call with zachovatData:=True builds a new Form1 on the files the first call
''' left, which is how these tests check behaviour after a restart.
''' </summary>
Public Class HesloTests
    <Fact>
    Public Sub Vytvoření_PrázdnéNeboRůznéHesloOdmítne()
        NaFormuláři(Sub(f)
                        ' Vytvořit with an empty password must raise exactly one modal window.
                        ' Assert.Single checks this through the list of window texts that Dialogy
                        ' returns.
                        Assert.Single(Dialogy(Sub() Vytvořit(f, "")))
                        ' A confirmation that differs from the password by one character must also
                        ' be refused with one window.
                        f.tbNewPassFile.Text = "abc" : f.tbNewPass2File.Text = "abd"
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton7)))
                        ' Neither refused attempt may leave a Hesla.gpc next to the program.
                        ' VyčistitData deleted it before this test.
                        Assert.False(File.Exists(Path.Combine(Složka, "Hesla.gpc")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Vytvoření_PoRestartuŠpatnéHesloOdmítneASprávnéOtevře()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "tajne")
                        ' A successful creation is expected to switch the form to XtraTabPage2
                        ' immediately.
                        Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        ' Saving with the creation password leaves a file holding one record,
                        ' which the second form must read back.
                        Potvrdit(f, "tajne")
                    End Sub)
        NaFormuláři(Sub(f)
                        ' A Hesla.gpc now exists, so the new form is expected to start on the
                        ' password entry panel.
                        Assert.True(f.panHesloVstup.Visible)
                        f.tbHesloProVstup.Text = "spatne"
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton5)))
                        ' After the wrong password, the tab must stay disabled; only the correct
                        ' one enables all three pages.
                        Assert.False(f.XtraTabPage2.PageEnabled)
                        f.tbHesloProVstup.Text = "tajne"
                        Klik(f.KryptonButton5)
                        Assert.True(f.XtraTabPage2.PageEnabled And f.XtraTabPage3.PageEnabled And f.XtraTabPage5.PageEnabled)
                        Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                        ' Records are grouped in the tree by category. The first root node is the
                        ' category "Web" and its first child is the record title "Pošta".
                        Assert.Equal("Web/Pošta", f.lbZáznamy.Nodes(0).Text & "/" & f.lbZáznamy.Nodes(0).Nodes(0).Text)
                    End Sub, zachovatData:=True)
    End Sub

    <Fact>
    Public Sub Soubor_NeobsahujeŽádnéTajemstvíČitelně()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "Hlavni123")
                        Záznam(f, "Banka", "uzivatel77", "Heslo-987", "Finance")
                        ' A save with a password other than the main one must raise one window and
                        ' leave the change counter at "2". Only the correct password resets it to
                        ' "0".
                        Assert.Single(Dialogy(Sub() Potvrdit(f, "jine")))
                        Assert.Equal("2", f.saveNowChanges.Text)
                        Potvrdit(f, "Hlavni123")
                        Assert.Equal("0", f.saveNowChanges.Text)
                    End Sub)
        ' The file is read only after the form has been disposed. The section name must appear in
        ' it as plain text, while the record's user name, the record's password and the main
        ' password must not occur anywhere in it.
        Dim obsah = File.ReadAllText(Path.Combine(Složka, "Hesla.gpc"))
        Assert.Contains("[Banka]", obsah)
        Assert.DoesNotContain("uzivatel77", obsah)
        Assert.DoesNotContain("Heslo-987", obsah)
        Assert.DoesNotContain("Hlavni123", obsah)
    End Sub

    <Fact>
    Public Sub ZměnaHesla_StaréPakNeplatí()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "stare")
                        ' ButtonSpecAny2 must open panZměnaHesla, which holds the old password and
                        ' the two new ones.
                        f.ButtonSpecAny2.PerformClick()
                        Assert.True(f.panZměnaHesla.Visible)
                        f.tbOldPass.Text = "spatne" : f.tbNewPass.Text = "nove" : f.tbNewPass2.Text = "nove"
                        ' Three attempts in order. A wrong old password and then a mismatched new
                        ' pair must each be refused with one window. The third attempt, with
                        ' matching values, is still wrapped in Dialogy so that any confirmation
                        ' window is answered with OK.
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton13)))
                        f.tbOldPass.Text = "stare" : f.tbNewPass2.Text = "jine"
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton13)))
                        f.tbNewPass2.Text = "nove"
                        Dialogy(Sub() Klik(f.KryptonButton13))
                        Assert.False(f.panZměnaHesla.Visible)
                        ' KryptonButton3 returns the form to password entry. From then on the old
                        ' password must be refused and only the new one opens the pages.
                        Klik(f.KryptonButton3)
                        f.tbHesloProVstup.Text = "stare"
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton5)))
                        f.tbHesloProVstup.Text = "nove"
                        Klik(f.KryptonButton5)
                        Assert.True(f.XtraTabPage2.PageEnabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub ChráněnýRežim_ZamkneAžDoHlavníhoHesla()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        ' hbtnChráněnýRežim must show panPassOdemknutí and disable all three
                        ' pages. They must stay disabled until the main password, not any other
                        ' text, is typed there.
                        f.hbtnChráněnýRežim.PerformClick()
                        Assert.True(f.panPassOdemknutí.Visible)
                        Assert.False(f.XtraTabPage2.PageEnabled Or f.XtraTabPage3.PageEnabled Or f.XtraTabPage5.PageEnabled)
                        f.tbPassOdemknutí.Text = "x"
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton35)))
                        Assert.False(f.XtraTabPage2.PageEnabled)
                        f.tbPassOdemknutí.Text = "h"
                        Klik(f.KryptonButton35)
                        Assert.True(f.XtraTabPage2.PageEnabled And f.XtraTabPage3.PageEnabled And f.XtraTabPage5.PageEnabled)
                    End Sub)
    End Sub
End Class
