<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.webtest = New System.Windows.Forms.WebBrowser
        Me.btnheadline = New System.Windows.Forms.Button
        Me.btndata = New System.Windows.Forms.Button
        Me.btnendheadline = New System.Windows.Forms.Button
        Me.btnnext = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btncaption = New System.Windows.Forms.Button
        Me.txtsize = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btninfook = New System.Windows.Forms.Button
        Me.txtalign = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.webcolour = New System.Windows.Forms.WebBrowser
        Me.txtcolor = New System.Windows.Forms.ComboBox
        Me.txtcap = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btninserttable = New System.Windows.Forms.Button
        Me.btnenddata = New System.Windows.Forms.Button
        Me.lblhis = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.webtest)
        Me.Panel3.Location = New System.Drawing.Point(16, 137)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(418, 344)
        Me.Panel3.TabIndex = 28
        '
        'webtest
        '
        Me.webtest.AllowWebBrowserDrop = False
        Me.webtest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webtest.Location = New System.Drawing.Point(0, 0)
        Me.webtest.Margin = New System.Windows.Forms.Padding(4)
        Me.webtest.MinimumSize = New System.Drawing.Size(27, 25)
        Me.webtest.Name = "webtest"
        Me.webtest.ScriptErrorsSuppressed = True
        Me.webtest.Size = New System.Drawing.Size(416, 342)
        Me.webtest.TabIndex = 2
        Me.webtest.WebBrowserShortcutsEnabled = False
        '
        'btnheadline
        '
        Me.btnheadline.Enabled = False
        Me.btnheadline.Location = New System.Drawing.Point(629, 137)
        Me.btnheadline.Margin = New System.Windows.Forms.Padding(4)
        Me.btnheadline.Name = "btnheadline"
        Me.btnheadline.Size = New System.Drawing.Size(123, 47)
        Me.btnheadline.TabIndex = 29
        Me.btnheadline.Text = "Add New Raw (Headline)"
        Me.btnheadline.UseVisualStyleBackColor = True
        '
        'btndata
        '
        Me.btndata.Enabled = False
        Me.btndata.Location = New System.Drawing.Point(629, 225)
        Me.btndata.Margin = New System.Windows.Forms.Padding(4)
        Me.btndata.Name = "btndata"
        Me.btndata.Size = New System.Drawing.Size(123, 47)
        Me.btndata.TabIndex = 30
        Me.btndata.Text = "Add New Raw (Data)"
        Me.btndata.UseVisualStyleBackColor = True
        '
        'btnendheadline
        '
        Me.btnendheadline.Enabled = False
        Me.btnendheadline.Location = New System.Drawing.Point(696, 191)
        Me.btnendheadline.Name = "btnendheadline"
        Me.btnendheadline.Size = New System.Drawing.Size(56, 27)
        Me.btnendheadline.TabIndex = 31
        Me.btnendheadline.Text = "End"
        Me.btnendheadline.UseVisualStyleBackColor = True
        '
        'btnnext
        '
        Me.btnnext.Enabled = False
        Me.btnnext.Location = New System.Drawing.Point(696, 279)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(56, 27)
        Me.btnnext.TabIndex = 32
        Me.btnnext.Text = "Next"
        Me.btnnext.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btncaption)
        Me.GroupBox1.Controls.Add(Me.txtsize)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.btninfook)
        Me.GroupBox1.Controls.Add(Me.txtalign)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.txtcolor)
        Me.GroupBox1.Controls.Add(Me.txtcap)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(741, 118)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Main Information"
        '
        'btncaption
        '
        Me.btncaption.Location = New System.Drawing.Point(260, 22)
        Me.btncaption.Name = "btncaption"
        Me.btncaption.Size = New System.Drawing.Size(36, 23)
        Me.btncaption.TabIndex = 38
        Me.btncaption.Text = "..."
        Me.btncaption.UseVisualStyleBackColor = True
        '
        'txtsize
        '
        Me.txtsize.FormattingEnabled = True
        Me.txtsize.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.txtsize.Location = New System.Drawing.Point(491, 51)
        Me.txtsize.Name = "txtsize"
        Me.txtsize.Size = New System.Drawing.Size(132, 24)
        Me.txtsize.TabIndex = 37
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(403, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 17)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "Border Size"
        '
        'btninfook
        '
        Me.btninfook.Location = New System.Drawing.Point(663, 81)
        Me.btninfook.Name = "btninfook"
        Me.btninfook.Size = New System.Drawing.Size(72, 31)
        Me.btninfook.TabIndex = 35
        Me.btninfook.Text = "Info OK"
        Me.btninfook.UseVisualStyleBackColor = True
        '
        'txtalign
        '
        Me.txtalign.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtalign.FormattingEnabled = True
        Me.txtalign.Items.AddRange(New Object() {"Left", "Center"})
        Me.txtalign.Location = New System.Drawing.Point(491, 22)
        Me.txtalign.Name = "txtalign"
        Me.txtalign.Size = New System.Drawing.Size(132, 24)
        Me.txtalign.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(403, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 17)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Table Align"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 17)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Background Colour"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.webcolour)
        Me.Panel2.Location = New System.Drawing.Point(141, 51)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(24, 24)
        Me.Panel2.TabIndex = 13
        '
        'webcolour
        '
        Me.webcolour.AllowWebBrowserDrop = False
        Me.webcolour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.webcolour.IsWebBrowserContextMenuEnabled = False
        Me.webcolour.Location = New System.Drawing.Point(0, 0)
        Me.webcolour.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webcolour.Name = "webcolour"
        Me.webcolour.ScriptErrorsSuppressed = True
        Me.webcolour.ScrollBarsEnabled = False
        Me.webcolour.Size = New System.Drawing.Size(22, 22)
        Me.webcolour.TabIndex = 7
        Me.webcolour.WebBrowserShortcutsEnabled = False
        '
        'txtcolor
        '
        Me.txtcolor.FormattingEnabled = True
        Me.txtcolor.Items.AddRange(New Object() {"Aqua", "Bisque", "Black", "Blue", "Brown", "Coral", "Cornsilk", "Crimson", "Cyan", "Firebrick", "Fuchsia", "Gainsboro", "Gold", "Gray", "Green", "Indigo", "Ivory", "Khaki", "Lavender", "Lime", "Linen", "Magenta", "Maroon", "Navy", "Olive", "Orange", "Orchid", "Peru", "Pink", "Plum", "Purple", "Red", "Salmon", "Sienna", "Silver", "Snow", "Tan", "Teal", "Thistle", "Tomato", "Transparent", "Turquoise", "Violet", "Wheat", "White", "Yellow"})
        Me.txtcolor.Location = New System.Drawing.Point(171, 51)
        Me.txtcolor.Name = "txtcolor"
        Me.txtcolor.Size = New System.Drawing.Size(125, 24)
        Me.txtcolor.TabIndex = 12
        '
        'txtcap
        '
        Me.txtcap.Location = New System.Drawing.Point(141, 22)
        Me.txtcap.Name = "txtcap"
        Me.txtcap.Size = New System.Drawing.Size(113, 23)
        Me.txtcap.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caption"
        '
        'btninserttable
        '
        Me.btninserttable.Location = New System.Drawing.Point(628, 448)
        Me.btninserttable.Name = "btninserttable"
        Me.btninserttable.Size = New System.Drawing.Size(124, 34)
        Me.btninserttable.TabIndex = 34
        Me.btninserttable.Text = "Insert Table"
        Me.btninserttable.UseVisualStyleBackColor = True
        '
        'btnenddata
        '
        Me.btnenddata.Location = New System.Drawing.Point(696, 312)
        Me.btnenddata.Name = "btnenddata"
        Me.btnenddata.Size = New System.Drawing.Size(56, 27)
        Me.btnenddata.TabIndex = 35
        Me.btnenddata.Text = "End"
        Me.btnenddata.UseVisualStyleBackColor = True
        '
        'lblhis
        '
        Me.lblhis.AutoSize = True
        Me.lblhis.Location = New System.Drawing.Point(587, 508)
        Me.lblhis.Name = "lblhis"
        Me.lblhis.Size = New System.Drawing.Size(51, 17)
        Me.lblhis.TabIndex = 36
        Me.lblhis.Text = "Label3"
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(770, 494)
        Me.Controls.Add(Me.lblhis)
        Me.Controls.Add(Me.btnenddata)
        Me.Controls.Add(Me.btninserttable)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnnext)
        Me.Controls.Add(Me.btnendheadline)
        Me.Controls.Add(Me.btndata)
        Me.Controls.Add(Me.btnheadline)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form7"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insert Table"
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents webtest As System.Windows.Forms.WebBrowser
    Friend WithEvents btnheadline As System.Windows.Forms.Button
    Friend WithEvents btndata As System.Windows.Forms.Button
    Friend WithEvents btnendheadline As System.Windows.Forms.Button
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtcap As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents webcolour As System.Windows.Forms.WebBrowser
    Friend WithEvents txtcolor As System.Windows.Forms.ComboBox
    Friend WithEvents txtalign As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btninserttable As System.Windows.Forms.Button
    Friend WithEvents btninfook As System.Windows.Forms.Button
    Friend WithEvents txtsize As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnenddata As System.Windows.Forms.Button
    Friend WithEvents lblhis As System.Windows.Forms.Label
    Friend WithEvents btncaption As System.Windows.Forms.Button
#End Region
End Class
