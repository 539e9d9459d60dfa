Partial Class Form1
    Private Sub InitializeComponentPart3()
    End Sub
    Private Sub InitializeComponentPart4()
    End Sub
    Private Sub InitializeComponentPart6()
    End Sub
End Class
