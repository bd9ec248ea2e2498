<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.viewhtml = New System.Windows.Forms.WebBrowser
        Me.btninserttable = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.viewhtml)
        Me.Panel1.Location = New System.Drawing.Point(16, 55)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(738, 427)
        Me.Panel1.TabIndex = 1
        '
        'viewhtml
        '
        Me.viewhtml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.viewhtml.Location = New System.Drawing.Point(0, 0)
        Me.viewhtml.MinimumSize = New System.Drawing.Size(20, 20)
        Me.viewhtml.Name = "viewhtml"
        Me.viewhtml.Size = New System.Drawing.Size(736, 425)
        Me.viewhtml.TabIndex = 0
        '
        'btninserttable
        '
        Me.btninserttable.Location = New System.Drawing.Point(16, 12)
        Me.btninserttable.Name = "btninserttable"
        Me.btninserttable.Size = New System.Drawing.Size(124, 34)
        Me.btninserttable.TabIndex = 0
        Me.btninserttable.Text = "Insert Table"
        Me.btninserttable.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(770, 494)
        Me.Controls.Add(Me.btninserttable)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HTML Editor"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents viewhtml As System.Windows.Forms.WebBrowser
    Friend WithEvents btninserttable As System.Windows.Forms.Button
#End Region
End Class
