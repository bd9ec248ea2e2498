Public Class Form1
    Private Sub btninserttable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninserttable.Click
        ' Show, not ShowDialog: the closed dialog is disposed, so each table starts afresh.
        Form7.Show()
    End Sub
End Class
