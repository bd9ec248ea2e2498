''' <summary>
''' Builds an HTML table step by step in the webtest preview and appends it to Form1.viewhtml. The
''' table attributes and caption come first; confirming them writes the opening markup and unlocks
''' the row buttons. Header cells come next, then data rows. Each button appends a fragment to
''' webtest.DocumentText, and buttons are enabled or disabled so fragments are added in that order.
''' Inserting the table adds the closing tag, hands the markup to Form1 and closes the form.
''' </summary>
Public Class Form7
    Private Sub Form7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        webcolour.Refresh()
    End Sub

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults give a border of 1, a white background and left alignment. Changing txtcolor
        ' here also fires txtcolor_TextChanged, so the colour preview follows.
        txtcap.Text = ""
        txtcolor.Text = "White"
        txtalign.Text = "Left"
        txtsize.Text = "1"
        txtcap.Enabled = True
        txtcolor.Enabled = True
        txtalign.Enabled = True
        btninfook.Enabled = True
        txtsize.Enabled = True
        ' Row buttons stay off until the main info is confirmed, so no cell can come before the
        ' table opening.
        btnheadline.Enabled = False
        btndata.Enabled = False
        btnendheadline.Enabled = False
        btnnext.Enabled = False
        btninserttable.Enabled = False
        btnenddata.Enabled = False
        webtest.DocumentText = ""
    End Sub

    Private Sub txtcolor_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtcolor.TextChanged
        ' Previews the colour text as a page background. An unknown colour name simply shows no
        ' colour.
        webcolour.DocumentText = ("<body bgcolor='" & txtcolor.Text & "'>")
    End Sub

    Private Sub btninfook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninfook.Click
        Dim msg = MsgBox("You Cannot Change Main Infomation Again. Are You Sure Absolute Main Info?", MsgBoxStyle.YesNo, "Absolute Main Info")
        If msg = MsgBoxResult.Yes Then
            ' After Yes, the inputs are locked so the table attributes cannot change once written.
            ' With the defaults and an empty caption this gives "<table border='1' bgcolor='White'
            ' align='Left'><caption></caption><tr>".
            txtcap.Enabled = False
            txtcolor.Enabled = False
            txtalign.Enabled = False
            btninfook.Enabled = False
            txtsize.Enabled = False
            btnheadline.Enabled = True
            btnendheadline.Enabled = True
            btninserttable.Enabled = True
            btncaption.Enabled = False
            ' The table and its first row are left open here; btninserttable adds "</table>", and the row
            ' buttons add the closing "</tr>" tags.
            webtest.DocumentText = ("<table border='" & txtsize.Text & "' bgcolor='" & txtcolor.Text & "' align='" & txtalign.Text & "'><caption>" & txtcap.Text & "</caption><tr>")
        End If
    End Sub

    Private Sub btnheadline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnheadline.Click
        ' btncaption opens the same dialog with "cap"; his.Text is set before ShowDialog.
        Form2.his.Text = "table"
        Form2.ShowDialog()
    End Sub

    Private Sub btnendheadline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnendheadline.Click
        ' Ends the header row and opens the first data row, then hands over from header buttons to
        ' data buttons.
        webtest.DocumentText = webtest.DocumentText + "</tr><tr>"
        btnheadline.Enabled = False
        btnendheadline.Enabled = False
        btndata.Enabled = True
        btnnext.Enabled = True
        btnenddata.Enabled = True
    End Sub

    Private Sub btndata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndata.Click
        Dim rowd = InputBox("Insert New Raw Data")
        ' InputBox returns an empty string on Cancel or blank input. A non-breaking space is
        ' written instead so the cell still renders.
        If rowd = "" Then
            webtest.DocumentText = webtest.DocumentText + ("<td>" & ChrW(&HA0) & "</td>")
        Else
            webtest.DocumentText = webtest.DocumentText + ("<td>" & rowd & "</td>")
        End If
    End Sub

    Private Sub btnnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnext.Click
        webtest.DocumentText = webtest.DocumentText + "</tr><tr>"
    End Sub

    Private Sub btnenddata_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnenddata.Click
        ' Closes the last open row. The data buttons are then off, and only btninserttable remains
        ' for finishing.
        webtest.DocumentText = webtest.DocumentText + "</tr>"
        btndata.Enabled = False
        btnnext.Enabled = False
        btnenddata.Enabled = False
    End Sub

    Private Sub btninserttable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btninserttable.Click
        Form1.viewhtml.DocumentText = Form1.viewhtml.DocumentText + webtest.DocumentText + "</table>"
        ' The builder is cleared before closing so the next use starts empty.
        webtest.DocumentText = ""
        Me.Close()
    End Sub

    Private Sub btncaption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncaption.Click
        Form2.his.Text = "cap"
        Form2.ShowDialog()
    End Sub
End Class
