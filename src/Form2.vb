Public Class Form2
    ' VBScript MsgBox values, in the order of CBIcon's items. CBButtons' index is its own value.
    Dim IconValues() As Integer = {0, 16, 32, 48, 64}

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CBButtons.SelectedIndex = 0
        CBIcon.SelectedIndex = 1
    End Sub

    Private Sub BAdd_Click(sender As Object, e As EventArgs) Handles BAdd.Click
        ' Same form as Form1's presets: a new line, then x=MSGBox("text",buttons+icon,"title").
        Form1.RTBScripts.Text = Form1.RTBScripts.Text + Form1.TEnter.Text + "x=MSGBox(" + Form1.TQA.Text + TBText.Text + Form1.TQA.Text + "," & CBButtons.SelectedIndex & "+" & IconValues(CBIcon.SelectedIndex) & "," + Form1.TQA.Text + TBTitle.Text + Form1.TQA.Text + ")"
        Me.Close()
    End Sub
End Class
