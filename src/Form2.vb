Public Class Form2
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "バージョン " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Form2_FormClosed(sender As System.Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Form1 disabled itself when it opened this window, so the editor is handed back here.
        Owner.Enabled = True
    End Sub
End Class
