Imports System.IO
Imports Xunit

Public Class ZacatekTests
    <Fact>
    Public Sub Start_ČeskyBezZnačekAVytvořeníHesla()
        NaFormuláři(Sub(f)
                        Assert.Equal(7, f.XtraTabControl1.TabPages.Count)
                        Assert.Equal("Přihlášení", f.XtraTabPage1.Text)
                        Assert.DoesNotContain(Texty(f), Function(t) t.Contains("LangError_"))
                        Assert.True(f.panVytvořeníHesla.Visible)
                        Assert.False(f.panHesloVstup.Visible)
                        ' Or folds the three flags together so any single enabled page fails the
                        ' check.
                        Assert.False(f.XtraTabPage2.PageEnabled Or f.XtraTabPage3.PageEnabled Or f.XtraTabPage5.PageEnabled)
                        ' Casting to Object() lets Assert.Equal compare the items in order.
                        Assert.Equal(DirectCast({"CZ", "EN"}, Object()), f.languague.Items.Cast(Of Object)().ToArray())
                    End Sub)
    End Sub

    <Fact>
    Public Sub Návrh_KaždýPrvekMáKontejner()
        NaFormuláři(Sub(f)
                        ' Gathers every non-public instance field holding a Control other than the
                        ' form; a control never added to a container keeps Parent Nothing and its
                        ' name appears in the failure.
                        Dim prvky = GetType(Gold_PassCage.Form1).GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Select(Function(p) TryCast(p.GetValue(f), Control)).Where(Function(c) c IsNot Nothing AndAlso Not TypeOf c Is Form).ToList()
                        ' The lower bound stops the parent check passing vacuously if reflection
                        ' finds almost nothing.
                        Assert.True(prvky.Count > 300)
                        Assert.Empty(prvky.Where(Function(c) c.Parent Is Nothing).Select(Function(c) c.Name))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Angličtina_BezZnačekAPlatíPoRestartu()
        NaFormuláři(Sub(f)
                        f.languague.SelectedItem = "EN"
                        Assert.Equal("Login", f.XtraTabPage1.Text)
                        Assert.Equal("Create", f.KryptonButton7.Text)
                        Assert.DoesNotContain(Texty(f), Function(t) t.Contains("LangError_"))
                    End Sub)
        ' With data kept, a new form must still show English, so the first form must persist the
        ' choice.
        NaFormuláři(Sub(f) Assert.Equal("Login", f.XtraTabPage1.Text), zachovatData:=True)
    End Sub

    <Fact>
    Public Sub ChybějícíKlíč_UkážeSvouZnačku()
        Dim soubor = Path.Combine(Složka, "Lang.ini")
        Dim původní = File.ReadAllText(soubor)
        ' Section XX defines only one key, so KryptonButton7 must show its LangError_ marker
        ' instead.
        File.AppendAllText(soubor, "[XX]" & vbLf & "XtraTabPage1.text=Vstup" & vbLf)
        Try
            NaFormuláři(Sub(f)
                            f.languague.SelectedItem = "XX"
                            Assert.Equal("Vstup", f.XtraTabPage1.Text)
                            Assert.Equal("LangError_10134", f.KryptonButton7.Text)
                        End Sub)
        Finally
            ' Restoring in Finally keeps the original Lang.ini for later tests even if an
            ' assertion fails.
            File.WriteAllText(soubor, původní)
        End Try
    End Sub
End Class
