Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.HTML__CaldaRen.Vs._13._1_.Form1
        End Sub
    End Class
End Namespace
