Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txttext.Text = ""
    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        ' his.Text tells who opened the dialog: Form7's "Add New Raw (Headline)" or its "..." caption button.
        If his.Text = "table" Then
            Form7.webtest.DocumentText = Form7.webtest.DocumentText + ("<th>" & txttext.Text & "</th>")
        ElseIf his.Text = "cap" Then
            Form7.txtcap.Text = txttext.Text
        End If
        Me.Close()
    End Sub
End Class
