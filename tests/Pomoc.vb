Imports System.IO
Imports System.Threading

''' <summary>Spouští Form1 tak, jako program, a odpovídá na jeho modální okna.</summary>
Friend Module Pomoc
    Public ReadOnly Složka As String = Path.GetDirectoryName(GetType(Gold_PassCage.Form1).Assembly.Location)

    ''' <summary>Běh testu na vlastním vlákně STA s čistými soubory vedle programu.</summary>
    Public Sub NaFormuláři(test As Action(Of Gold_PassCage.Form1), Optional zachovatData As Boolean = False)
        Dim chyba As Exception = Nothing
        Dim vlákno As New Thread(Sub()
                                     Try
                                         If Not zachovatData Then VyčistitData()
                                         Using f As New Gold_PassCage.Form1
                                             f.Show()
                                             Application.DoEvents()
                                             test(f)
                                         End Using
                                     Catch ex As Exception
                                         chyba = ex
                                     End Try
                                 End Sub)
        vlákno.SetApartmentState(ApartmentState.STA)
        vlákno.Start()
        vlákno.Join()
        If chyba IsNot Nothing Then Throw New Exception(chyba.ToString(), chyba)
    End Sub

    Public Sub VyčistitData()
        For Each soubor In {"Hesla.gpc"}
            File.Delete(Path.Combine(Složka, soubor))
        Next
        If Directory.Exists(Path.Combine(Složka, "Backup")) Then Directory.Delete(Path.Combine(Složka, "Backup"), True)
        File.WriteAllText(Path.Combine(Složka, "GoldPassCage.ini"), File.ReadAllText(Path.Combine(Složka, "..", "..", "..", "..", "src", "GoldPassCage.ini")))
    End Sub

    ''' <summary>Provede akci; každé modální okno, které mezitím otevře, zachytí (jeho texty) a odpoví
    ''' dalším z odpovědí: text se zapíše do textového pole, pak se okno zavře s OK (u "Ne" s No).</summary>
    Public Function Dialogy(akce As Action, ParamArray odpovědi As String()) As List(Of String)
        Dim texty As New List(Of String)
        Dim fronta As New Queue(Of String)(odpovědi)
        Dim časovač As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler časovač.Tick, Sub()
                                     For Each okno In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal).ToList()
                                         texty.Add(String.Join(" ", Prvky(okno).Select(Function(p) p.Text)))
                                         Dim odpověď = If(fronta.Count > 0, fronta.Dequeue(), "")
                                         For Each pole In Prvky(okno).OfType(Of TextBox)()
                                             pole.Text = odpověď
                                         Next
                                         Dim výsledek = If(odpověď = "Ne", DialogResult.No, If(odpověď = "Ano", DialogResult.Yes, DialogResult.OK))
                                         Dim tlačítko = Prvky(okno).OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = výsledek)
                                         If tlačítko IsNot Nothing Then tlačítko.PerformClick() Else okno.DialogResult = výsledek
                                     Next
                                 End Sub
        časovač.Start()
        Try
            akce()
        Finally
            časovač.Stop()
        End Try
        Return texty
    End Function

    Private Function Prvky(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Prvky(x)))
    End Function
End Module
