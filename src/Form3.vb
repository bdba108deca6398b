Public Class Form3
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Print raises Form1's PrintDocument1_PrintPage once a page.
        CType(Owner, Form1).PrintDocument1.Print()
        Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Form3_FormClosed(sender As System.Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Form1 disabled itself when it opened this window, so the editor is handed back here.
        Owner.Enabled = True
    End Sub
End Class
