' Stand-in for workIni.IniReader (not served by any registry here): reads and writes a real
' INI file in UTF-8. A missing file, section or key reads as the default.
Imports System.IO

Public Class IniReader
    Private ReadOnly cesta As String

    Public Sub New(fileName As String)
        cesta = fileName
    End Sub

    ''' <summary>Oddíly souboru v pořadí, v jakém v něm stojí, každý se svými klíči.</summary>
    Private Function Načíst() As List(Of KeyValuePair(Of String, List(Of String())))
        Dim oddíly As New List(Of KeyValuePair(Of String, List(Of String())))
        If Not File.Exists(cesta) Then Return oddíly
        For Each řádek In File.ReadAllLines(cesta, Text.Encoding.UTF8)
            Dim r = řádek.Trim()
            If r.StartsWith("[") AndAlso r.EndsWith("]") Then
                oddíly.Add(New KeyValuePair(Of String, List(Of String()))(r.Substring(1, r.Length - 2), New List(Of String())))
            ElseIf r.Contains("=") AndAlso oddíly.Count > 0 AndAlso Not r.StartsWith(";") Then
                Dim i = r.IndexOf("="c)
                oddíly(oddíly.Count - 1).Value.Add({r.Substring(0, i).Trim(), r.Substring(i + 1).Trim()})
            End If
        Next
        Return oddíly
    End Function

    Private Sub Uložit(oddíly As List(Of KeyValuePair(Of String, List(Of String()))))
        Dim text As New Text.StringBuilder
        For Each o In oddíly
            text.AppendLine("[" & o.Key & "]")
            For Each k In o.Value
                text.AppendLine(k(0) & "=" & k(1))
            Next
        Next
        File.WriteAllText(cesta, text.ToString(), New Text.UTF8Encoding(False))
    End Sub

    Public Function ReadString(section As String, key As String, defVal As String) As String
        For Each o In Načíst().Where(Function(x) x.Key = section)
            For Each k In o.Value
                If k(0) = key Then Return k(1)
            Next
        Next
        Return defVal
    End Function

    Public Sub Write(section As String, key As String, value As String)
        Dim oddíly = Načíst()
        Dim o = oddíly.FirstOrDefault(Function(x) x.Key = section)
        If o.Value Is Nothing Then
            o = New KeyValuePair(Of String, List(Of String()))(section, New List(Of String()))
            oddíly.Add(o)
        End If
        Dim k = o.Value.FirstOrDefault(Function(x) x(0) = key)
        If k Is Nothing Then o.Value.Add({key, value}) Else k(1) = value
        Uložit(oddíly)
    End Sub

    Public Function GetSectionNames() As String()
        Return Načíst().Select(Function(x) x.Key).ToArray()
    End Function

    Public Sub DeleteSection(section As String)
        Dim oddíly = Načíst()
        oddíly.RemoveAll(Function(x) x.Key = section)
        Uložit(oddíly)
    End Sub
End Class
