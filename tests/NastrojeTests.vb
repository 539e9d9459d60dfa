Imports System.Drawing.Printing
Imports Xunit

''' <summary>
''' Tests for notes, favourite categories, the password generator and the timed clipboard hints.
''' Several of them use a second NaFormuláři with zachovatData:=True to check what survives a
''' restart.
''' </summary>
Public Class NastrojeTests
    <Fact>
    Public Sub Poznámka_PřežijeRestartATiskneSeNaVíceStran()
        ' The 150 lines are joined with LF only. RichTextBox.Text returns line breaks as LF, so
        ' the text read back after the restart can be compared with this exact string.
        Dim text = String.Join(vbLf, Enumerable.Range(1, 150).Select(Function(i) "Řádek poznámky " & i))
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        f.rtbBox.Text = text
                        ' The first five characters are selected before the colour is set. The
                        ' assert then shows that the button's SelectedColor reaches the selection
                        ' of rtbBox.
                        f.rtbBox.Select(0, 5)
                        f.KryptonColorButton1.SelectedColor = Color.Blue
                        Assert.Equal(Color.Blue.ToArgb(), f.rtbBox.SelectionColor.ToArgb())
                        ' The second form expects the same note after login, so the state after
                        ' this click must already be on disk when the form is disposed.
                        Klik(f.KryptonButton24)
                    End Sub)
        NaFormuláři(Sub(f)
                        Přihlásit(f, "h")
                        Assert.Equal(text, f.rtbBox.Text)
                        'Bez tiskárny: stránky tiskne PrintDocument1 do obrázku, jako by je tiskl náhled
                        Dim vyvolat = Sub(metoda As String, args As EventArgs) GetType(PrintDocument).GetMethod(metoda, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.PrintDocument1, {args})
                        vyvolat("OnBeginPrint", New PrintEventArgs)
                        Dim stran = 0
                        ' Every page is drawn on the same 850×1100 bitmap. Margin bounds of
                        ' 100,100,650,900 give a 650×900 drawing area, which is what a handler
                        ' that prints into e.MarginBounds fills.
                        Using obrázek As New Bitmap(850, 1100), g = Graphics.FromImage(obrázek)
                            Dim strana As PrintPageEventArgs
                            Do
                                ' Each page gets a new PrintPageEventArgs, whose HasMorePages
                                ' starts false. The loop therefore continues only while the
                                ' handler sets it to true.
                                strana = New PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
                                vyvolat("OnPrintPage", strana)
                                stran += 1
                            Loop While strana.HasMorePages AndAlso stran < 100
                        End Using
                        ' 150 lines in the control's font need more height than one 900-pixel
                        ' area, so at least two pages are expected. The upper bound of 20 rejects
                        ' runs that only stopped at the cap.
                        Assert.InRange(stran, 2, 20)
                    End Sub, zachovatData:=True)
    End Sub

    <Fact>
    Public Sub Oblíbené_KategorieNaStránceIPoRestartu()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Záznam(f, "Banka", "petr", "p2", "Finance")
                        Potvrdit(f, "h")
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
                        ' chbRV02 is clicked through KlikOdkaz so that its Click handler runs.
                        ' Afterwards it must be checked and chbRV01 unchecked, which means the two
                        ' act as a single choice.
                        KlikOdkaz(f.chbRV02)
                        Assert.True(f.chbRV02.Checked And Not f.chbRV01.Checked)
                        f.cbKategorieFilter.Text = "Web"
                        Klik(f.KryptonButton19)
                        ' With the filter set to "Web", KryptonButton19 must title the page
                        ' tpFan02 with that category.
                        Assert.Equal("Web", f.tpFan02.Text)
                    End Sub)
        NaFormuláři(Sub(f)
                        Přihlásit(f, "h")
                        Assert.Equal("Web", f.tpFan02.Text)
                        ' After the restart, only the record of the "Web" category may be listed
                        ' on that page; the "Finance" record must not be.
                        Assert.Equal({"Pošta"}, f.lbZáznamyFan02.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
                        KlikOdkaz(f.chbRV02)
                        Assert.Equal("Web", f.cbKategorieFilter.Text)
                        Klik(f.KryptonButton21)
                        ' KryptonButton21 must reset the page: the title goes back to "2" and the
                        ' tree is emptied.
                        Assert.Equal("2", f.tpFan02.Text)
                        Assert.Equal(0, f.lbZáznamyFan02.Nodes.Count)
                    End Sub, zachovatData:=True)
    End Sub

    <Fact>
    Public Sub Generátor_DélkaASadyZnaků()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        ' All eight character-set boxes are cleared. Generating must then be
                        ' refused with one window and leave lblGenerovanéHeslo0 at "-".
                        For Each sada In {f.chbMalaPismena, f.chbVelkaPismena, f.chbCisla, f.chbSpecZnaky, f.chbBinarky, f.chbZaklZnaky, f.chbSpecMalPis, f.chbSpecVelPis}
                            sada.Checked = False
                        Next
                        Assert.Single(Dialogy(Sub() Klik(f.KryptonButton18)))
                        Assert.Equal("-", f.lblGenerovanéHeslo0.Text)
                        ' With only chbBinarky and chbSpecVelPis checked and length 30, each of
                        ' the three labels may hold only characters from the string below. That
                        ' string is the union expected of these two sets.
                        f.chbBinarky.Checked = True : f.chbSpecVelPis.Checked = True
                        f.tbDélkaHesla.Value = 30
                        Klik(f.KryptonButton18)
                        For Each štítek In {f.lblGenerovanéHeslo0, f.lblGenerovanéHeslo1, f.lblGenerovanéHeslo2}
                            Assert.Equal(30, štítek.Text.Length)
                            Assert.True(štítek.Text.All(Function(c) "01ÁČĎÉĚÍŇÓŘŠŤÚŮÝŽ".Contains(c)))
                        Next
                        ' The string has 17 characters, so two independent 30-character draws
                        ' match only with chance 17^-30. Equal labels would therefore mean one
                        ' value was copied to both.
                        Assert.NotEqual(f.lblGenerovanéHeslo0.Text, f.lblGenerovanéHeslo1.Text)
                        KlikOdkaz(f.lblGenerovanéHeslo1)
                        ' Clicking a generated label must put its text on the clipboard. Clipboard
                        ' access needs the STA thread that NaFormuláři provides.
                        Assert.Equal(f.lblGenerovanéHeslo1.Text, Clipboard.GetText())
                    End Sub)
    End Sub

    <Fact>
    Public Sub Našeptávání_ČasyPoRestartuAJménoHesloVyprázdnění()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
                        f.pbJméno.Value = 2 : f.pbHeslo.Value = 3 : f.pbExit.Value = 4
                        f.chbMaskovatNašeptávání.Checked = True
                        ' Setting pbHeslo to 3 must update lblPbPassword to "3 s" at once, without
                        ' any click.
                        Assert.Equal("3 s", f.lblPbPassword.Text)
                        Klik(f.KryptonButton15)
                        ' KryptonButton15 is expected to hide itself once clicked.
                        Assert.False(f.KryptonButton15.Visible)
                    End Sub)
        NaFormuláři(Sub(f)
                        ' These values are checked before login, so they must be restored when the
                        ' form starts rather than when the user logs in.
                        Assert.Equal({2, 3, 4}, {f.pbJméno.Value, f.pbHeslo.Value, f.pbExit.Value})
                        Assert.True(f.chbMaskovatNašeptávání.Checked)
                        Přihlásit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Klik(f.KryptonButton9)
                        Klik(f.btnTop1)
                        ' Clearing the clipboard first keeps the waits below from passing on text
                        ' left over from an earlier step or test.
                        Clipboard.Clear()
                        ' KryptonLinkLabel11 must raise exactly one window, which Dialogy answers
                        ' with OK, and then show KryptonLabel42.
                        Assert.Single(Dialogy(Sub() KlikOdkaz(f.KryptonLinkLabel11)))
                        Assert.True(f.KryptonLabel42.Visible)
                        ' čekat pumps messages with DoEvents while it polls. The form's timers
                        ' tick on this same thread and would never fire during a plain Sleep.
                        ' After 8 seconds it returns whatever the clipboard holds, so a failing
                        ' assert shows the actual text.
                        Dim čekat = Function(očekávané As String)
                                        Dim konec = Now.AddSeconds(8)
                                        Do While Clipboard.GetText() <> očekávané AndAlso Now < konec
                                            Application.DoEvents()
                                            Threading.Thread.Sleep(50)
                                        Loop
                                        Return Clipboard.GetText()
                                    End Function
                        ' The expected sequence is the user name, then the password, then an empty
                        ' clipboard. Each step must come within 8 seconds, and the times set
                        ' earlier were 2, 3 and 4.
                        Assert.Equal("jan", čekat("jan"))
                        ' Masking is on, so while the name is on the clipboard the label must not
                        ' show it.
                        Assert.DoesNotContain("jan", f.KryptonLabel42.Text)
                        Assert.Equal("p1", čekat("p1"))
                        Assert.Equal("", čekat(""))
                        Assert.False(f.KryptonLabel42.Visible)
                    End Sub, zachovatData:=True)
    End Sub

    <Fact>
    Public Sub Našeptávání_OdhlášeníHoUkončí()
        NaFormuláři(Sub(f)
                        Vytvořit(f, "h")
                        Záznam(f, "Pošta", "jan", "p1", "Web")
                        Klik(f.KryptonButton9)
                        Klik(f.btnTop1)
                        Dialogy(Sub() KlikOdkaz(f.KryptonLinkLabel11))
                        ' Logging out through KryptonButton3 while hints are running must stop
                        ' timNašeptávání. After logging in again, the hint label must stay hidden
                        ' and TabAutologinBrowser must be shown.
                        Klik(f.KryptonButton3)
                        Assert.False(f.timNašeptávání.Enabled)
                        Přihlásit(f, "h")
                        Assert.False(f.KryptonLabel42.Visible)
                        Assert.True(f.TabAutologinBrowser.Visible)
                    End Sub)
    End Sub
End Class
