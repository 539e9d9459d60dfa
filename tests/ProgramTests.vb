Imports Xunit

Public Class ProgramTests
    ''' <summary>
    ''' Sets both the update and activation addresses from the given base. That base must end with
    ''' "/", as StandInServer.Adresa does.
    ''' </summary>
    Private Shared Sub Adresy(f As Gold_PassCage.Form1, server As String)
        f.ini.Write("Adresy", "Aktualizace", server & "verze.txt")
        f.ini.Write("Adresy", "Aktivace", server & "aktivace")
    End Sub

    <Fact>
    Public Sub Aktualizace_PorovnáníVerzíANedostupnýServer()
        NaFormuláři(Sub(f)
                        Assert.Equal("3.9.0.0", f.pcverze)
                        ' The server is killed as soon as the click returns, so the asserts below
                        ' rely only on the finished request.
                        Using server As New StandInServer(8766)
                            Adresy(f, server.Adresa)
                            Klik(f.btnAktualizovat)
                        End Using
                        Assert.Equal("3.10.0", f.netverze)
                        Assert.Contains("nová verze 3.10.0", f.lblAktualizovat.Text)
                        ' No server is started on this port, so the request fails. The label must
                        ' say "není dostupná" and no exception may escape the click.
                        Adresy(f, "http://127.0.0.1:8767/")
                        Klik(f.btnAktualizovat)
                        Assert.Contains("není dostupná", f.lblAktualizovat.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Aktivace_KlíčSeUložíAServerOdmítne()
        NaFormuláři(Sub(f)
                        ' panStavProgramu is shown at start. btnVyřešit must hide it and switch
                        ' the form to XtraTabPage10.
                        Assert.True(f.panStavProgramu.Visible)
                        Klik(f.btnVyřešit)
                        Assert.Same(f.XtraTabPage10, f.XtraTabControl1.SelectedTabPage)
                        Assert.False(f.panStavProgramu.Visible)
                        f.tbActOverKlic.Text = "ABCD-1234"
                        ' Three invalid e-mails (empty, without an at sign, with a doubled one)
                        ' must each be refused with a message mentioning "e-mail".
                        For Each špatný In {"", "jan.novak", "jan@@novak.cz"}
                            f.tbActOverMail.Text = špatný
                            Klik(f.btnUložitKlíč)
                            Assert.Contains("e-mail", f.lblOnlineAktivace.Text)
                        Next
                        ' A valid e-mail with an empty key must be refused with a message about
                        ' the key.
                        f.tbActOverMail.Text = "jan@novak.cz" : f.tbActOverKlic.Text = ""
                        Klik(f.btnUložitKlíč)
                        Assert.Contains("klíč", f.lblOnlineAktivace.Text)
                        f.tbActOverKlic.Text = "ABCD-1234"
                        Klik(f.btnUložitKlíč)
                        ' Once both values are valid, they must be written to the Aktivace section
                        ' under the keys Email and Klíč.
                        Assert.Equal({"jan@novak.cz", "ABCD-1234"}, {f.ini.ReadString("Aktivace", "Email", ""), f.ini.ReadString("Aktivace", "Klíč", "")})
                        Using server As New StandInServer(8768)
                            Adresy(f, server.Adresa)
                            Klik(f.btnAktOnline)
                        End Using
                        ' After the server's answer, the label must say "odmítnuta" and aktivováno
                        ' must remain 0. panStavProgramu must be shown again, and ButtonSpecAny1
                        ' hides it.
                        Assert.Contains("odmítnuta", f.lblOnlineAktivace.Text)
                        Assert.Equal(0, CInt(f.aktivováno))
                        Assert.True(f.panStavProgramu.Visible)
                        f.ButtonSpecAny1.PerformClick()
                        Assert.False(f.panStavProgramu.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Prohlížeč_PrázdnáAdresaJenZpráva()
        NaFormuláři(Sub(f)
                        f.XtraTabControl1.SelectedTabPage = f.XtraTabPage4
                        ' ButtonSpecAny4 on XtraTabPage4 with no address entered must only raise
                        ' one window.
                        Assert.Single(Dialogy(Sub() f.ButtonSpecAny4.PerformClick()))
                    End Sub)
    End Sub
End Class
