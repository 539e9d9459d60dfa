Imports Xunit

Public Class ZaznamyTests
    <Fact>
    Public Sub Záznam_PřidatUpravitPřejmenovatNajítSmazat()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Záznam(f, "Banka", "petr", "p2", "Finance")
                        ' Categories are the top-level nodes and are expected sorted: Finance
                        ' precedes Web although Web was added first.
                        Assert.Equal({"Finance", "Web"}, f.lbZáznamy.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                        ' The rename prompt gets E-mail and applies to the selected record, the
                        ' last added Banka, so the search below finds E-mail with username petr.
                        Dialogy(Sub() Klik(Prvek(Of Button)(f, "KryptonButton12")), "E-mail")
                        Assert.Equal("E-mail", f.tbTitle.Text)
                        ' Only E-mail contains mai, so the search yields exactly one hit.
                        f.tbSearch.Text = "mai"
                        KlikOdkaz(f.btnSearch)
                        Assert.Equal({"E-mail"}, f.lbSearch.Items.Cast(Of String)().ToArray())
                        f.lbSearch.SelectedIndex = 0
                        Assert.Equal("petr", f.tbUsername.Text)
                        f.tbUsername.Text = "zmena"
                        ' Cancelling discards the unsaved username edit and reloads the stored
                        ' petr.
                        Klik(f.HbtnZrušitUpravy)
                        Assert.Equal("petr", f.tbUsername.Text)
                        Dialogy(Sub() Klik(f.KryptonButton37), "Ano")
                        ' Deleting the only Finance record also removes its category node.
                        Assert.Equal({"Web"}, f.lbZáznamy.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage1
                        ' Switching to XtraTabPage1 must show panHesloProUložení; confirming with
                        ' h returns to XtraTabPage2.
                        Assert.True(f.panHesloProUložení.Visible)
                        Potvrdit(f, "h")
                        Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                    End Sub)
        ' A second form on the kept data must log in with h and show Pošta unchanged, proving the
        ' save reached storage.
        NaFormuláři(Sub(f)
                        f.tbHesloProVstup.Text = "h"
                        Klik(f.KryptonButton5)
                        f.lbZáznamy.SelectedNode = f.lbZáznamy.Nodes(0).Nodes(0)
                        Assert.Equal({"Pošta", "jan", "p1"}, {f.tbTitle.Text, f.tbUsername.Text, f.tbPassword.Text})
                    End Sub, zachovatData:=True)
    End Sub

    <Fact>
    Public Sub Odmítnutí_PrázdnýAStejnýNázevANeshodnáHesla()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "A", "u", "p", "K")
                        ' Empty and duplicate names each produce two dialogs and add nothing, so
                        ' the category still holds one record.
                        Assert.Equal(2, Dialogy(Sub() Klik(f.KryptonButton16), "", "").Count)
                        Assert.Equal(2, Dialogy(Sub() Klik(f.KryptonButton16), "A", "").Count)
                        Assert.Equal(1, f.lbZáznamy.Nodes(0).Nodes.Count)
                        f.tbPassword.Text = "x1" : f.tbPassword2.Text = "x2"
                        ' A differing password and repeat must not save; the repeat label appears,
                        ' and cancelling restores p.
                        Klik(f.hbtnUložit)
                        Assert.True(f.lblHesloZnovu.Visible)
                        Klik(f.HbtnZrušitUpravy)
                        Assert.Equal("p", f.tbPassword.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub RychlýPřístup_PřipnoutKopírovatOdepnout()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        ' Pressing the empty slot raises one dialog; KryptonButton9 then pins the
                        ' selected record to btnTop1.
                        Assert.Single(Dialogy(Sub() Klik(f.btnTop1)))
                        Klik(f.KryptonButton9)
                        Assert.Equal("Pošta", f.btnTop1.Text)
                        Klik(f.btnTop1)
                        Assert.True(f.TopPanel.Visible)
                        ' The panel's links copy the username and password; Potvrdit saves so the
                        ' pin survives into the next form.
                        KlikOdkaz(f.KryptonLinkLabel12)
                        Assert.Equal("jan", Clipboard.GetText())
                        KlikOdkaz(f.KryptonLinkLabel13)
                        Assert.Equal("p1", Clipboard.GetText())
                        Potvrdit(f, "h")
                    End Sub)
        NaFormuláři(Sub(f)
                        f.tbHesloProVstup.Text = "h"
                        Klik(f.KryptonButton5)
                        Assert.Equal("Pošta", f.btnTop1.Text)
                        f.lbZáznamy.SelectedNode = f.lbZáznamy.Nodes(0).Nodes(0)
                        ' KryptonButton36 unpins the selected record, blanking the slot.
                        Klik(f.KryptonButton36)
                        Assert.Equal("", f.btnTop1.Text)
                    End Sub, zachovatData:=True)
    End Sub

    <Fact>
    Public Sub Editor_MaskováníGenerátorKopírováníOdhlášení()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "A", "jan", "p", "K")
                        Dim maska = f.tbPassword.PasswordChar
                        ' KryptonButton17 toggles the password mask, so only a change from the
                        ' initial character is asserted.
                        Klik(f.KryptonButton17)
                        Assert.NotEqual(maska, f.tbPassword.PasswordChar)
                        f.HbtnMaskovat.PerformClick()
                        ' The username mask toggles between bullet U+2022 and ChrW(0), which in
                        ' WinForms turns masking off.
                        Assert.Equal(ChrW(8226), f.tbUsername.PasswordChar)
                        f.HbtnMaskovat.PerformClick()
                        Assert.Equal(ChrW(0), f.tbUsername.PasswordChar)
                        Klik(f.KryptonButton38)
                        Assert.Equal("jan", Clipboard.GetText())
                        f.tbDélkaHesla.Value = 20
                        ' The generator fills password and repeat with the same 20 characters, and
                        ' the strength bar must exceed 50.
                        Klik(f.KryptonButton25)
                        Assert.Equal(20, f.tbPassword.Text.Length)
                        Assert.Equal(f.tbPassword.Text, f.tbPassword2.Text)
                        Assert.True(f.pbSílaHesla.Position > 50)
                        f.tbUrl.Text = ""
                        ' With no URL, KryptonButton11 shows a single dialog.
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton11)))
                        ' KryptonButton3 logs out: records tab disabled, tree cleared, login panel
                        ' shown.
                        Klik(f.KryptonButton3)
                        Assert.False(f.XtraTabPage2.PageEnabled)
                        Assert.Equal(0, f.lbZáznamy.Nodes.Count)
                        Assert.True(f.panHesloVstup.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub RychlýPřístup_SledujePřejmenováníASmazáníZáznamu()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Klik(f.KryptonButton9)
                        Klik(f.btnTop1)
                        ' Renaming the pinned record updates the slot text and closes the open
                        ' panel.
                        Dialogy(Sub() Klik(Prvek(Of Button)(f, "KryptonButton12")), "E-mail")
                        Assert.Equal("E-mail", f.btnTop1.Text)
                        Assert.False(f.TopPanel.Visible)
                        Klik(f.btnTop1)
                        Assert.True(f.TopPanel.Visible)
                        ' Deleting it blanks the slot and hides the panel.
                        Dialogy(Sub() Klik(f.KryptonButton37), "Ano")
                        Assert.Equal("", f.btnTop1.Text)
                        Assert.False(f.TopPanel.Visible)
                    End Sub)
    End Sub
End Class
