<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class info_v2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.programmname = New System.Windows.Forms.Label
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.copyright = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'programmname
        '
        Me.programmname.AutoSize = True
        Me.programmname.BackColor = System.Drawing.Color.Transparent
        Me.programmname.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.programmname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.programmname.Location = New System.Drawing.Point(20, 20)
        Me.programmname.Name = "programmname"
        Me.programmname.Size = New System.Drawing.Size(190, 18)
        Me.programmname.TabIndex = 0
        Me.programmname.Text = "Brennweitenrechner"
        '
        'LabelVersion
        '
        Me.LabelVersion.AutoSize = True
        Me.LabelVersion.BackColor = System.Drawing.Color.Transparent
        Me.LabelVersion.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVersion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.LabelVersion.Location = New System.Drawing.Point(22, 50)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.Size = New System.Drawing.Size(80, 13)
        Me.LabelVersion.TabIndex = 1
        Me.LabelVersion.Text = "Version 2.0"
        '
        'copyright
        '
        Me.copyright.AutoSize = True
        Me.copyright.BackColor = System.Drawing.Color.Transparent
        Me.copyright.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.copyright.Location = New System.Drawing.Point(22, 80)
        Me.copyright.Name = "copyright"
        Me.copyright.Size = New System.Drawing.Size(93, 13)
        Me.copyright.TabIndex = 2
        Me.copyright.Text = "© Max Beispiel"
        '
        'info_v2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.infoscreen_bg
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(300, 120)
        Me.Controls.Add(Me.programmname)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.copyright)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = My.Resources.Resources.bwr_icon
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "info_v2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Info"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents programmname As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents copyright As System.Windows.Forms.Label
End Class
