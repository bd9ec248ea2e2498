' Stands in for the browser engine that Mono lacks (the .vbproj compiles it only off Windows).
' It keeps DocumentText as it is set and paints it as plain text, without rendering HTML, so a
' person sees what the page holds. The other properties are those that the designer files set.
Namespace Global.System.Windows.Forms
    Public Class WebBrowser
        Inherits Control
        Private documentTextValue As String = ""
        Public Property AllowWebBrowserDrop As Boolean
        Public Property IsWebBrowserContextMenuEnabled As Boolean
        Public Property ScriptErrorsSuppressed As Boolean
        Public Property ScrollBarsEnabled As Boolean
        Public Property WebBrowserShortcutsEnabled As Boolean

        Public Property DocumentText() As String
            Get
                Return documentTextValue
            End Get
            Set(ByVal value As String)
                documentTextValue = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, documentTextValue, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace
