Public Class Form3
    Dim ShownText As String

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Form1 sets PageURL before it shows this window from the Edit menu.
        If Form1.PageURL <> "" Then
            WebBrowser1.Navigate(Form1.PageURL)
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' RealTime Output: Form1 keeps ScriptText up to date while RTOP is 1; show it when it changes.
        If Form1.RTOP = 1 AndAlso Form1.ScriptText <> ShownText Then
            ShownText = Form1.ScriptText
            WebBrowser1.DocumentText = ShownText
        End If
    End Sub
End Class
