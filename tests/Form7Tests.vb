<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the program's own default instances (the ones Form7's code reaches) by real clicks.
Public Class Form7Tests
    ''' <summary>
    ''' Holds the text that the last answered dialog's TextBox had before Answer overwrote it, so a
    ''' test can check what a dialog opened with.
    ''' </summary>
    Private Shared textSeen As String

    ''' <summary>
    ''' Shortcut to the program's My.Forms default instances, the same Form1, Form2 and Form7
    ''' objects that the program's own code reaches by class name.
    ''' </summary>
    Private Shared ReadOnly Property Forms As HTML__CaldaRen.Vs._13._1_.My.MyProject.MyForms
        Get
            Return HTML__CaldaRen.Vs._13._1_.My.MyProject.Forms
        End Get
    End Property

    ' Answers the next modal dialog (MsgBox, InputBox or Form2) from a timer that ticks inside its
    ' modal loop: notes its TextBox, types the text into it and clicks the named button.
    Private Shared Sub Answer(ByVal button As String, Optional ByVal text As String = Nothing)
        ' The click that opens a modal dialog does not return until the dialog closes, so the
        ' answer has to come from a timer that ticks on the UI thread inside that dialog's message
        ' loop.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' The most recently opened form is taken to be the dialog.
                                   Dim dialog = Application.OpenForms(Application.OpenForms.Count - 1)
                                   ' A tick can come before the dialog is shown, so the timer
                                   ' waits for a later tick until the top form is modal.
                                   If Not dialog.Modal Then Return
                                   ' Disposing the timer on the first modal tick means each call
                                   ' answers exactly one dialog.
                                   timer.Dispose()
                                   Dim box = dialog.Controls.OfType(Of TextBox)().SingleOrDefault()
                                   If box IsNot Nothing Then
                                       textSeen = box.Text
                                       box.Text = text
                                   End If
                                   dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
                               End Sub
        ' Started before the caller's click, because that click blocks until the dialog has been
        ' answered.
        timer.Start()
    End Sub

    Private Shared Function OpenForm7() As Form7
        Forms.Form7.Dispose() ' a dialog that an earlier test left open
        Forms.Form1.Show()
        ' Opens the dialog through Form1's own click handler, which calls Show on the default
        ' Form7.
        Forms.Form1.btninserttable.PerformClick()
        Return Forms.Form7
    End Function

    Private Shared Function InfoOk(ByVal f As Form7, ByVal reply As String) As Form7
        ' Answers the Yes/No question that the info OK button asks, with "Yes" or "No" as the
        ' reply.
        Answer(reply)
        f.btninfook.PerformClick()
        Return f
    End Function

    Private Shared Function EnabledButtons(ByVal f As Form7) As String
        Dim buttons = {f.btnheadline, f.btndata, f.btnendheadline, f.btnnext, f.btninserttable, f.btninfook, f.btnenddata, f.btncaption}
        ' Substring(3) drops the "btn" prefix, so btninfook becomes "infook". The array order
        ' fixes the word order that the tests expect.
        Return String.Join(" ", From b In buttons Where b.Enabled Select b.Name.Substring(3))
    End Function

    Private Shared Function MainFieldsEnabled(ByVal f As Form7) As Boolean()
        Return {f.txtcap.Enabled, f.txtcolor.Enabled, f.txtalign.Enabled, f.txtsize.Enabled}
    End Function

    <Fact>
    Public Sub InsertTableButtonOfTheMainWindowShowsTheDialog()
        Assert.True(OpenForm7().Visible)
    End Sub

    <Fact>
    Public Sub DialogOpensWithDefaultMainInfoAndOnlyInfoOkEnabled()
        Dim f = OpenForm7()
        Assert.Equal({"", "White", "Left", "1"}, {f.txtcap.Text, f.txtcolor.Text, f.txtalign.Text, f.txtsize.Text})
        Assert.Equal({True, True, True, True}, MainFieldsEnabled(f))
        Assert.Equal("infook caption", EnabledButtons(f))
        Assert.Equal("", f.webtest.DocumentText)
    End Sub

    <Fact>
    Public Sub ChosenColourIsShownInTheSwatch()
        Dim f = OpenForm7()
        f.txtcolor.SelectedItem = "Red"
        Assert.Equal("<body bgcolor='Red'>", f.webcolour.DocumentText)
    End Sub

    <Fact>
    Public Sub InfoOkLocksTheMainInfoAndOpensTheTableOnlyWhenAnsweredYes()
        Dim f = OpenForm7()
        f.txtcap.Text = "Fruit"
        f.txtcolor.Text = "Red"
        f.txtalign.SelectedItem = "Center"
        f.txtsize.Text = "2"
        InfoOk(f, "No")
        Assert.Equal({True, True, True, True}, MainFieldsEnabled(f))
        Assert.Equal("infook caption", EnabledButtons(f))
        Assert.Equal("", f.webtest.DocumentText)

        InfoOk(f, "Yes")
        Assert.Equal({False, False, False, False}, MainFieldsEnabled(f))
        Assert.Equal("headline endheadline inserttable", EnabledButtons(f))
        ' Size "2" becomes border='2', the colour becomes bgcolor and the alignment becomes align,
        ' followed by the caption and an opened first row.
        Assert.Equal("<table border='2' bgcolor='Red' align='Center'><caption>Fruit</caption><tr>", f.webtest.DocumentText)
    End Sub

    <Fact>
    Public Sub DataRowsHoldTheTypedCellsAndANoBreakSpaceForAnEmptyOne()
        Dim f = InfoOk(OpenForm7(), "Yes")
        f.btnendheadline.PerformClick()
        Assert.Equal("data next inserttable enddata", EnabledButtons(f))
        ' Nothing stands for a Next click, which starts a new row. "" is typed as an empty cell.
        For Each cell In {"Apple", "", Nothing, "Pear"}
            If cell Is Nothing Then
                f.btnnext.PerformClick()
            Else
                Answer("OK", cell)
                f.btndata.PerformClick()
            End If
        Next
        f.btnenddata.PerformClick()
        Assert.Equal("inserttable", EnabledButtons(f))
        ' Trace: End Headline closes the heading row, Apple and the empty cell (shown as U+00A0)
        ' fill one row, Next starts another, Pear fills it, and End Data closes it.
        Assert.Equal("<table border='1' bgcolor='White' align='Left'><caption></caption><tr></tr><tr><td>Apple</td><td>" & ChrW(&HA0) & "</td></tr><tr><td>Pear</td></tr>", f.webtest.DocumentText)
    End Sub

    <Fact>
    Public Sub InsertTableAppendsTheClosedTableToThePageAndClosesTheDialog()
        ' Seeds the main page, so the test can check that the table is appended after the existing
        ' content rather than replacing it.
        Forms.Form1.viewhtml.DocumentText = "<p>Start</p>"
        Dim f = InfoOk(OpenForm7(), "Yes")
        f.btninserttable.PerformClick()
        Assert.Equal("", f.webtest.DocumentText)
        Assert.False(f.Visible)
        Dim first = "<p>Start</p><table border='1' bgcolor='White' align='Left'><caption></caption><tr></table>"
        Assert.Equal(first, Forms.Form1.viewhtml.DocumentText)

        ' The closed dialog was disposed, so this click makes a fresh Form7 with its defaults
        ' again. The second table lands after the first.
        Forms.Form1.btninserttable.PerformClick()
        f = InfoOk(Forms.Form7, "Yes")
        f.btninserttable.PerformClick()
        Assert.Equal(first & "<table border='1' bgcolor='White' align='Left'><caption></caption><tr></table>", Forms.Form1.viewhtml.DocumentText)
    End Sub

    <Fact>
    Public Sub CaptionButtonPutsTheTypedTextIntoTheCaption()
        Dim f = OpenForm7()
        Answer("OK", "Fruit")
        f.btncaption.PerformClick()
        Assert.Equal("Fruit", f.txtcap.Text)
        InfoOk(f, "Yes")
        Assert.Contains("<caption>Fruit</caption>", f.webtest.DocumentText)
    End Sub

    <Fact>
    Public Sub HeadlineButtonAddsHeadingCellsToTheOpenRow()
        Dim f = InfoOk(OpenForm7(), "Yes")
        Answer("OK", "Name")
        f.btnheadline.PerformClick()
        Answer("OK", "Price")
        f.btnheadline.PerformClick()
        ' The second Form2 opens with an empty box even though "Name" was typed into the first,
        ' because Form2's load handler clears txttext.
        Assert.Equal("", textSeen)
        Assert.EndsWith("<tr><th>Name</th><th>Price</th>", f.webtest.DocumentText)
    End Sub
End Class
