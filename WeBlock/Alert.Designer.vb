<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Alert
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Alert))
        Me.HeadText = New System.Windows.Forms.Label()
        Me.AlertHeadLabel = New System.Windows.Forms.Label()
        Me.TypeIcon = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckedURLLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.StateLabel = New System.Windows.Forms.Label()
        Me.CommentLabel = New System.Windows.Forms.Label()
        Me.IgnoreButton = New System.Windows.Forms.Button()
        Me.OpenSiteButton = New System.Windows.Forms.Button()
        CType(Me.TypeIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HeadText
        '
        Me.HeadText.BackColor = System.Drawing.Color.Transparent
        Me.HeadText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HeadText.Location = New System.Drawing.Point(0, 7)
        Me.HeadText.Name = "HeadText"
        Me.HeadText.Size = New System.Drawing.Size(500, 16)
        Me.HeadText.TabIndex = 0
        Me.HeadText.Text = "WeBlock"
        Me.HeadText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AlertHeadLabel
        '
        Me.AlertHeadLabel.AutoSize = True
        Me.AlertHeadLabel.BackColor = System.Drawing.Color.Transparent
        Me.AlertHeadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.AlertHeadLabel.Location = New System.Drawing.Point(80, 61)
        Me.AlertHeadLabel.Name = "AlertHeadLabel"
        Me.AlertHeadLabel.Size = New System.Drawing.Size(55, 24)
        Me.AlertHeadLabel.TabIndex = 1
        Me.AlertHeadLabel.Text = "[ --- ]"
        '
        'TypeIcon
        '
        Me.TypeIcon.BackColor = System.Drawing.Color.Transparent
        Me.TypeIcon.BackgroundImage = My.Resources.Resources.Warning_icon
        Me.TypeIcon.Location = New System.Drawing.Point(10, 48)
        Me.TypeIcon.Name = "TypeIcon"
        Me.TypeIcon.Size = New System.Drawing.Size(64, 64)
        Me.TypeIcon.TabIndex = 2
        Me.TypeIcon.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(81, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "URL:"
        '
        'CheckedURLLabel
        '
        Me.CheckedURLLabel.AutoSize = True
        Me.CheckedURLLabel.BackColor = System.Drawing.Color.Transparent
        Me.CheckedURLLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CheckedURLLabel.Location = New System.Drawing.Point(119, 99)
        Me.CheckedURLLabel.Name = "CheckedURLLabel"
        Me.CheckedURLLabel.Size = New System.Drawing.Size(35, 13)
        Me.CheckedURLLabel.TabIndex = 4
        Me.CheckedURLLabel.Text = "[ --- ]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(71, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Állapot:"
        '
        'StateLabel
        '
        Me.StateLabel.AutoSize = True
        Me.StateLabel.BackColor = System.Drawing.Color.Transparent
        Me.StateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.StateLabel.Location = New System.Drawing.Point(119, 115)
        Me.StateLabel.Name = "StateLabel"
        Me.StateLabel.Size = New System.Drawing.Size(35, 13)
        Me.StateLabel.TabIndex = 6
        Me.StateLabel.Text = "[ --- ]"
        '
        'CommentLabel
        '
        Me.CommentLabel.BackColor = System.Drawing.Color.Transparent
        Me.CommentLabel.Location = New System.Drawing.Point(12, 198)
        Me.CommentLabel.Name = "CommentLabel"
        Me.CommentLabel.Size = New System.Drawing.Size(476, 26)
        Me.CommentLabel.TabIndex = 7
        Me.CommentLabel.Text = "[ --- ]"
        '
        'IgnoreButton
        '
        Me.IgnoreButton.BackColor = System.Drawing.Color.Transparent
        Me.IgnoreButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.IgnoreButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.IgnoreButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IgnoreButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IgnoreButton.Location = New System.Drawing.Point(413, 227)
        Me.IgnoreButton.Name = "IgnoreButton"
        Me.IgnoreButton.Size = New System.Drawing.Size(75, 23)
        Me.IgnoreButton.TabIndex = 8
        Me.IgnoreButton.Text = "&Mégse"
        Me.IgnoreButton.UseVisualStyleBackColor = False
        '
        'OpenSiteButton
        '
        Me.OpenSiteButton.BackColor = System.Drawing.Color.Transparent
        Me.OpenSiteButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.OpenSiteButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.OpenSiteButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenSiteButton.Location = New System.Drawing.Point(12, 227)
        Me.OpenSiteButton.Name = "OpenSiteButton"
        Me.OpenSiteButton.Size = New System.Drawing.Size(123, 23)
        Me.OpenSiteButton.TabIndex = 9
        Me.OpenSiteButton.Text = "Weboldal megnyitása"
        Me.OpenSiteButton.UseVisualStyleBackColor = False
        '
        'Alert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Warning
        Me.ClientSize = New System.Drawing.Size(500, 300)
        Me.Controls.Add(Me.OpenSiteButton)
        Me.Controls.Add(Me.IgnoreButton)
        Me.Controls.Add(Me.CommentLabel)
        Me.Controls.Add(Me.StateLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckedURLLabel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TypeIcon)
        Me.Controls.Add(Me.AlertHeadLabel)
        Me.Controls.Add(Me.HeadText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Alert"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alert"
        CType(Me.TypeIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HeadText As System.Windows.Forms.Label
    Friend WithEvents AlertHeadLabel As System.Windows.Forms.Label
    Friend WithEvents TypeIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckedURLLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StateLabel As System.Windows.Forms.Label
    Friend WithEvents CommentLabel As System.Windows.Forms.Label
    Friend WithEvents IgnoreButton As System.Windows.Forms.Button
    Friend WithEvents OpenSiteButton As System.Windows.Forms.Button
End Class
