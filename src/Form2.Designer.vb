<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.txttext = New System.Windows.Forms.TextBox
        Me.btnok = New System.Windows.Forms.Button
        Me.his = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txttext
        '
        Me.txttext.Location = New System.Drawing.Point(12, 12)
        Me.txttext.Name = "txttext"
        Me.txttext.Size = New System.Drawing.Size(300, 23)
        Me.txttext.TabIndex = 0
        '
        'btnok
        '
        Me.btnok.Location = New System.Drawing.Point(237, 41)
        Me.btnok.Name = "btnok"
        Me.btnok.Size = New System.Drawing.Size(75, 29)
        Me.btnok.TabIndex = 1
        Me.btnok.Text = "OK"
        Me.btnok.UseVisualStyleBackColor = True
        '
        'his
        '
        Me.his.AutoSize = True
        Me.his.Location = New System.Drawing.Point(250, 100)
        Me.his.Name = "his"
        Me.his.Size = New System.Drawing.Size(51, 17)
        Me.his.TabIndex = 2
        Me.his.Text = "Label1"
        '
        'Form2
        '
        Me.AcceptButton = Me.btnok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(324, 82)
        Me.Controls.Add(Me.his)
        Me.Controls.Add(Me.btnok)
        Me.Controls.Add(Me.txttext)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Insert Text"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txttext As System.Windows.Forms.TextBox
    Friend WithEvents btnok As System.Windows.Forms.Button
    Friend WithEvents his As System.Windows.Forms.Label
#End Region
End Class
