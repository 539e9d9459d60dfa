Imports Xunit

Public Class ZacatekTests
    <Fact>
    Public Sub Okno_MáSedmStránek()
        NaFormuláři(Sub(f)
                        Assert.Equal(7, f.XtraTabControl1.TabPages.Count)
                        Dim t = Dialogy(Sub() f.KryptonButton7.PerformClick())
                        Console.WriteLine("MSG: " & String.Join("|", t))
                        f.tbNewPassFile.Text = "a" : f.tbNewPass2File.Text = "a"
                        f.KryptonButton7.PerformClick()
                        Dim n = Dialogy(Sub() f.KryptonButton16.PerformClick(), "abc")
                        Console.WriteLine("IB: " & String.Join("|", n) & " title=" & f.tbTitle.Values.Text)
                    End Sub)
    End Sub
End Class
