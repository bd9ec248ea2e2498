Public Class Form7
    Private Sub Form7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        webcolour.Refresh()
    End Sub

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtcap.Text = ""
        txtcolor.Text = "White"
        txtalign.Text = "Left"
        txtsize.Text = "1"
        txtcap.Enabled = True
        txtcolor.Enabled = True
        txtalign.Enabled = True
        Button6.Enabled = True
        txtsize.Enabled = True
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button7.Enabled = False
        webtest.DocumentText = ""
    End Sub

    Private Sub txtcolor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcolor.TextChanged
        webcolour.DocumentText = ("<body bgcolor='" & txtcolor.Text & "'>")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Only Yes locks the main fields and builds the table opening, so the main info is taken
        ' once.
        Dim msg = MsgBox("You Cannot Change Main Infomation Again. Are You Sure Absolute Main Info?", MsgBoxStyle.YesNo, "Absolute Main Info")
        If msg = MsgBoxResult.Yes Then
            txtcap.Enabled = False
            txtcolor.Enabled = False
            txtalign.Enabled = False
            Button6.Enabled = False
            txtsize.Enabled = False
            Button1.Enabled = True
            Button3.Enabled = True
            Button5.Enabled = True
            Button8.Enabled = False
            ' The table and its first row are left open here; Button5 adds "</table>", and the row
            ' buttons add the closing "</tr>" tags.
            webtest.DocumentText = ("<table border='" & txtsize.Text & "' bgcolor='" & txtcolor.Text & "' align='" & txtalign.Text & "'><caption>" & txtcap.Text & "</caption><tr>")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Button8 opens the same dialog with "cap"; his.Text is set before ShowDialog.
        Form2.his.Text = "table"
        Form2.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Closes the heading row and opens the first data row, then hands control to the data-row
        ' buttons.
        webtest.DocumentText = webtest.DocumentText + "</tr><tr>"
        Button1.Enabled = False
        Button3.Enabled = False
        Button2.Enabled = True
        Button4.Enabled = True
        Button7.Enabled = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim rowd = InputBox("Insert New Raw Data")
        If rowd = "" Then
            ' An empty entry still adds a cell, holding a no-break space instead of nothing.
            webtest.DocumentText = webtest.DocumentText + ("<td>" & ChrW(&HA0) & "</td>")
        Else
            webtest.DocumentText = webtest.DocumentText + ("<td>" & rowd & "</td>")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        webtest.DocumentText = webtest.DocumentText + "</tr><tr>"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        webtest.DocumentText = webtest.DocumentText + "</tr>"
        Button2.Enabled = False
        Button4.Enabled = False
        Button7.Enabled = False
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The preview never holds "</table>", so it is appended only here.
        Form1.viewhtml.DocumentText = Form1.viewhtml.DocumentText + webtest.DocumentText + "</table>"
        webtest.DocumentText = ""
        Me.Close()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form2.his.Text = "cap"
        Form2.ShowDialog()
    End Sub
End Class
