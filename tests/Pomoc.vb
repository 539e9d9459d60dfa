Imports System.IO
Imports System.Threading

''' <summary>Spouští Form1 tak, jako program, a odpovídá na jeho modální okna.</summary>
Friend Module Pomoc
    ''' <summary>
    ''' The folder of the assembly that holds Form1. Hesla.gpc, the ini file and the Backup and
    ''' Styles folders are reset and checked in this folder.
    ''' </summary>
    Public ReadOnly Složka As String = Path.GetDirectoryName(GetType(Gold_PassCage.Form1).Assembly.Location)

    'Všechny testy běží na jednom vlákně STA, jako okna programu
    Private ReadOnly Práce As New Concurrent.BlockingCollection(Of Action)
    ''' <summary>
    ''' Module fields are initialised on first use of Pomoc. From then on, one background thread
    ''' runs every queued action for the whole test run, and as a background thread it does not keep
    ''' the process alive.
    ''' </summary>
    Private ReadOnly Vlákno As Thread = SpustitVlákno()

    Private Function SpustitVlákno() As Thread
        Dim v As New Thread(Sub()
                                ' GetConsumingEnumerable blocks until an action is queued and then
                                ' runs the actions one at a time, in order. Forms from different
                                ' tests therefore never run at the same time, even if test classes
                                ' run in parallel.
                                For Each úkol In Práce.GetConsumingEnumerable()
                                    úkol()
                                Next
                            End Sub) With {.IsBackground = True}
        ' The apartment state must be set before Start. Windows Forms, the clipboard and dialogs
        ' need an STA thread.
        v.SetApartmentState(ApartmentState.STA)
        v.Start()
        Return v
    End Function

    ''' <summary>Test na vlákně oken s čistými soubory vedle programu; Form1 vznikne jako v programu.</summary>
    Public Sub NaFormuláři(test As Action(Of Gold_PassCage.Form1), Optional zachovatData As Boolean = False)
        ' Carries an exception from the window thread back to the calling thread, where it is
        ' rethrown.
        Dim chyba As Exception = Nothing
        Using hotovo As New ManualResetEventSlim
            Práce.Add(Sub()
                          Try
                              ' Without zachovatData the files are reset, so the form starts as on
                              ' a first run. With it, the form reads what the previous call left,
                              ' which is how tests check state across a restart.
                              If Not zachovatData Then VyčistitData()
                              Using f As New Gold_PassCage.Form1
                                  f.Show()
                                  ' Show followed by DoEvents lets Load and the other startup
                                  ' messages run before the test body, as they would at program
                                  ' start.
                                  Application.DoEvents()
                                  ' The test body runs inside the Using, so disposing f afterwards
                                  ' closes the form and runs its closing handlers on this thread
                                  ' as well.
                                  test(f)
                              End Using
                          Catch ex As Exception
                              ' Catches failures from the test body and also from building or
                              ' disposing the form. hotovo is set in every case, so the waiting
                              ' caller never hangs.
                              chyba = ex
                          End Try
                          hotovo.Set()
                      End Sub)
            ' Blocks the calling thread until the window thread has finished the action.
            hotovo.Wait()
        End Using
        ' The inner exception's ToString becomes the message, so the window thread's stack trace
        ' shows up in the test output.
        If chyba IsNot Nothing Then Throw New Exception(chyba.ToString(), chyba)
    End Sub

    Public Sub VyčistitData()
        ' File.Delete does nothing when the file is missing, so no existence check is needed.
        File.Delete(Path.Combine(Složka, "Hesla.gpc"))
        For Each podsložka In {"Backup", "Styles"}
            If Directory.Exists(Path.Combine(Složka, podsložka)) Then Directory.Delete(Path.Combine(Složka, podsložka), True)
        Next
        ' The ini file is copied from src, four folders above the output folder, overwriting the
        ' copy an earlier test may have changed. This relies on that folder layout.
        File.Copy(Path.Combine(Složka, "..", "..", "..", "..", "src", "GoldPassCage.ini"), Path.Combine(Složka, "GoldPassCage.ini"), True)
    End Sub

    ''' <summary>Provede akci; každé modální okno, které mezitím otevře, zachytí (jeho texty) a odpoví
    ''' dalším z odpovědí: text se zapíše do textového pole (u souborů do pole jména), pak se okno zavře s OK (u "Ano"/"Ne" s Yes/No).</summary>
    Public Function Dialogy(akce As Action, ParamArray odpovědi As String()) As List(Of String)
        ' One joined string is recorded per modal window caught, so callers count windows through
        ' the returned list's Count.
        Dim texty As New List(Of String)
        Dim fronta As New Queue(Of String)(odpovědi)
        ' A Windows Forms timer ticks on the UI thread even while a modal window runs its own
        ' message loop. This is how the handler reaches windows opened inside akce every 100 ms.
        Dim časovač As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler časovač.Tick, Sub()
                                     ' ToList takes a snapshot, because clicking a button closes
                                     ' its form and changes OpenForms during the loop.
                                     For Each okno In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.Modal AndAlso o.Visible).ToList()
                                         texty.Add(String.Join(" ", Všechny(okno).Select(Function(p) p.Text)))
                                         ' Answers are used in order, one per window. Once they
                                         ' run out, an empty string is written and OK is chosen.
                                         Dim odpověď = If(fronta.Count > 0, fronta.Dequeue(), "")
                                         ' Every TextBox and editable ComboBox in the window gets
                                         ' the same answer.
                                         For Each pole In Všechny(okno).Where(Function(p) TypeOf p Is TextBox OrElse (TypeOf p Is ComboBox AndAlso CType(p, ComboBox).DropDownStyle = ComboBoxStyle.DropDown))
                                             pole.Text = odpověď
                                         Next
                                         ' For example, "Ne" gives No, "Ano" gives Yes, and any
                                         ' other answer, including "", gives OK.
                                         Dim výsledek = If(odpověď = "Ne", DialogResult.No, If(odpověď = "Ano", DialogResult.Yes, DialogResult.OK))
                                         ' A button labelled "Save" or "Open" is accepted whatever
                                         ' its DialogResult. The first match in control order is
                                         ' the one clicked.
                                         Dim tlačítko = Všechny(okno).OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = výsledek OrElse b.Text = "Save" OrElse b.Text = "Open")
                                         ' If no button matches, setting DialogResult on the modal
                                         ' form closes it with that value.
                                         If tlačítko IsNot Nothing Then tlačítko.PerformClick() Else okno.DialogResult = výsledek
                                     Next
                                 End Sub
        časovač.Start()
        ' The timer is stopped and disposed even if akce throws, so it cannot answer windows
        ' opened by a later step.
        Try
            ' akce runs on this same thread, so the timer can only fire while akce pumps messages,
            ' for example inside ShowDialog or a message box.
            akce()
        Finally
            časovač.Stop()
            časovač.Dispose()
        End Try
        Return texty
    End Function
End Module

''' <summary>Kroky, které testy dělají jako uživatel.</summary>
Friend Module Kroky
    ''' <summary>Jako uživatel: vybere stránky, na kterých tlačítko leží, a stiskne ho.</summary>
    Public Sub Klik(tlačítko As Button)
        ' Walks from the button up through its parents, selecting each TabPage that holds it.
        ' Button.PerformClick does nothing on a control that cannot be selected, which includes
        ' one on a hidden page.
        Dim c As Control = tlačítko
        Do While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
        tlačítko.PerformClick()
    End Sub

    ''' <summary>Klepnutí na odkaz nebo štítek (nemají PerformClick).</summary>
    Public Sub KlikOdkaz(odkaz As Control)
        ' OnClick is protected on Control, so reflection calls it to raise Click on links and
        ' labels, which have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(odkaz, {EventArgs.Empty})
    End Sub

    Public Function Prvek(Of T As Control)(f As Gold_PassCage.Form1, název As String) As T
        ' With searchAllChildren True the search covers nested containers. Index 0 throws if no
        ' control has that name.
        Return CType(f.Controls.Find(název, True)(0), T)
    End Function

    Public Sub Vytvořit(f As Gold_PassCage.Form1, heslo As String)
        f.tbNewPassFile.Text = heslo : f.tbNewPass2File.Text = heslo
        Klik(f.KryptonButton7)
    End Sub

    Public Sub Přihlásit(f As Gold_PassCage.Form1, heslo As String)
        f.tbHesloProVstup.Text = heslo
        Klik(f.KryptonButton5)
    End Sub

    Public Sub Potvrdit(f As Gold_PassCage.Form1, heslo As String)
        f.tbPassSave.Text = heslo
        Klik(f.KryptonButton8)
    End Sub

    ''' <summary>Nový záznam s údaji, uložený v editoru.</summary>
    Public Sub Záznam(f As Gold_PassCage.Form1, název As String, jméno As String, heslo As String, kategorie As String, Optional adresa As String = "")
        ' KryptonButton16 opens a modal window. Dialogy writes název into its text fields and
        ' confirms it.
        Dialogy(Sub() Klik(f.KryptonButton16), název)
        ' Both password boxes get the same value so that the confirmation matches.
        f.tbUsername.Text = jméno : f.tbPassword.Text = heslo : f.tbPassword2.Text = heslo
        f.tbUrl.Text = adresa : f.cbSection.Text = kategorie
        Klik(f.hbtnUložit)
    End Sub

    Public Function Všechny(c As Control) As IEnumerable(Of Control)
        ' Lists depth-first: each control comes before its own descendants.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Všechny(x)))
    End Function

    Public Function Texty(f As Gold_PassCage.Form1) As IEnumerable(Of String)
        ' For each control, gives its Text followed by its ToolTip1 text.
        Return Všechny(f).SelectMany(Function(c) {c.Text, f.ToolTip1.GetToolTip(c)})
    End Function
End Module

''' <summary>Stand-in server ze stubs/ na vlastním portu po dobu testu.</summary>
Friend Class StandInServer
    Implements IDisposable
    Private ReadOnly proces As Process
    Public ReadOnly Adresa As String

    Public Sub New(port As Integer)
        Adresa = "http://127.0.0.1:" & port & "/"
        ' UseShellExecute False is required to redirect StandardOutput. The port is passed as the
        ' only argument after the server path.
        proces = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(Složka, "..", "..", "..", "..", "stubs", "Server", "bin", "Debug", "net48", "Server.exe") & """ " & port) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server process writes its first line, so the constructor returns only
        ' after the server has printed it.
        proces.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Kill followed by WaitForExit ensures the process has ended before Dispose returns.
        proces.Kill()
        proces.WaitForExit()
    End Sub
End Class
