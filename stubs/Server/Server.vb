' Stand-in for the program's web server (update check, style downloads, shop and activation):
' a console program on 127.0.0.1 that serves the files of its folder and refuses every
' activation request. Port: the first argument, else 8765.
Imports System.IO
Imports System.Net
Imports System.Text

Module Server
    Sub Main(args As String())
        Dim port = If(args.Length > 0, args(0), "8765")
        Dim složka = AppDomain.CurrentDomain.BaseDirectory
        Using listener As New HttpListener
            listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
            listener.Start()
            Console.WriteLine("Server běží na http://127.0.0.1:" & port & "/")
            Do
                Dim ctx = listener.GetContext()
                Dim jméno = Path.GetFileName(ctx.Request.Url.AbsolutePath)
                Dim soubor = Path.Combine(složka, jméno)
                Dim data As Byte()
                If jméno = "aktivace" Then
                    data = Encoding.UTF8.GetBytes("NE")
                ElseIf jméno <> "" AndAlso File.Exists(soubor) Then
                    data = File.ReadAllBytes(soubor)
                Else
                    ctx.Response.StatusCode = 404
                    data = Encoding.UTF8.GetBytes("Nenalezeno")
                End If
                ctx.Response.OutputStream.Write(data, 0, data.Length)
                ctx.Response.Close()
            Loop
        End Using
    End Sub
End Module
