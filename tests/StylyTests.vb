Imports System.IO
Imports Xunit

Public Class StylyTests
    ''' <summary>
    ''' DrawToBitmap renders the control's current look into a bitmap of its size. The pixel at (x,
    ''' y) is returned as ARGB, so colours compare as integers.
    ''' </summary>
    Private Shared Function Barva(c As Control, x As Integer, y As Integer) As Integer
        Using obrázek As New Bitmap(c.Width, c.Height)
            c.DrawToBitmap(obrázek, New Rectangle(0, 0, c.Width, c.Height))
            Return obrázek.GetPixel(x, y).ToArgb()
        End Using
    End Function

    <Fact>
    Public Sub Styl_StaženíPoužitíPosunAPoRestartu()
        ' A 60×60 solid red PNG in the temp folder. It is loaded later through its file URI and
        ' copied for the file dialog step.
        Dim png = Path.Combine(Path.GetTempPath(), "cerveny.png")
        Using obrázek As New Bitmap(60, 60), g = Graphics.FromImage(obrázek)
            g.Clear(Color.Red)
            obrázek.Save(png, Imaging.ImageFormat.Png)
        End Using
        ' The server runs only during the first form. The second form reads only what the first
        ' one stored.
        Using server As New StandInServer(8769)
            NaFormuláři(Sub(f)
                            f.XtraTabControl1.SelectedTabPage = f.XtraTabPage9
                            f.tbUrlLayout.Text = server.Adresa & "modry.png"
                            Klik(f.btnVP00)
                            f.tbUrlLayout.Text = New Uri(png).AbsoluteUri
                            Klik(f.btnVP00)
                            ' The files were added in the order modry, cerveny, but the list must
                            ' be alphabetical.
                            Assert.Equal({"cerveny.png", "modry.png"}, f.cbLayouts.Items.Cast(Of String)().ToArray())
                            f.tbUrlLayout.Text = ""
                            ' An empty address and a name the server does not have must each raise
                            ' one window.
                            Assert.Single(Dialogy(Sub() Klik(f.btnVP00)))
                            f.tbUrlLayout.Text = server.Adresa & "neni.png"
                            Assert.Single(Dialogy(Sub() Klik(f.btnVP00)))
                            f.cbLayouts.SelectedItem = "cerveny.png"
                            Klik(f.btnVP01)
                        End Sub)
        End Using
        NaFormuláři(Sub(f)
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage9
                        ' After the restart, the style chosen with btnVP01 must still be selected,
                        ' and its image must be drawn at the panel's origin, so (30,30) lies
                        ' inside the 60×60 red square.
                        Assert.Equal("cerveny.png", f.cbLayouts.Text)
                        Assert.Equal(Color.Red.ToArgb(), Barva(f.panVolbaPozadí.Panel, 30, 30))
                        ' Shifting LayoutCorX by 30 moves the square to x 30..89. For example, x
                        ' 10 is now outside it and must not be red, while x 70 is inside and still
                        ' red.
                        f.LayoutCorX.Value = 30
                        Assert.NotEqual(Color.Red.ToArgb(), Barva(f.panVolbaPozadí.Panel, 10, 30))
                        Assert.Equal(Color.Red.ToArgb(), Barva(f.panVolbaPozadí.Panel, 70, 30))
                        File.Copy(png, Path.Combine(Path.GetTempPath(), "druhy.png"), True)
                        ' The path of the copy is the answer Dialogy gives to the window opened by
                        ' btnVP02. The new name must join the sorted list between the other two.
                        Dialogy(Sub() Klik(f.btnVP02), Path.Combine(Path.GetTempPath(), "druhy.png"))
                        Assert.Equal({"cerveny.png", "druhy.png", "modry.png"}, f.cbLayouts.Items.Cast(Of String)().ToArray())
                    End Sub, zachovatData:=True)
    End Sub
End Class
