<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainPanel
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainPanel))
        Me.SiteListBox = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.SiteListContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ÚjToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TörlésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewSiteBox = New System.Windows.Forms.TextBox
        Me.OKButton = New System.Windows.Forms.Button
        Me.SafetyLevelComboBox = New System.Windows.Forms.ComboBox
        Me.SiteListContext.SuspendLayout()
        Me.SuspendLayout()
        '
        'SiteListBox
        '
        Me.SiteListBox.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.SiteListBox.ContextMenuStrip = Me.SiteListContext
        Me.SiteListBox.FullRowSelect = True
        Me.SiteListBox.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.SiteListBox.HideSelection = False
        Me.SiteListBox.Location = New System.Drawing.Point(12, 76)
        Me.SiteListBox.MultiSelect = False
        Me.SiteListBox.Name = "SiteListBox"
        Me.SiteListBox.Size = New System.Drawing.Size(470, 132)
        Me.SiteListBox.TabIndex = 0
        Me.SiteListBox.UseCompatibleStateImageBehavior = False
        Me.SiteListBox.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Weboldal"
        Me.ColumnHeader1.Width = 328
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Állapot"
        Me.ColumnHeader2.Width = 138
        '
        'SiteListContext
        '
        Me.SiteListContext.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SiteListContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÚjToolStripMenuItem, Me.TörlésToolStripMenuItem})
        Me.SiteListContext.Name = "SiteListContext"
        Me.SiteListContext.ShowImageMargin = False
        Me.SiteListContext.Size = New System.Drawing.Size(90, 48)
        '
        'ÚjToolStripMenuItem
        '
        Me.ÚjToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ÚjToolStripMenuItem.Name = "ÚjToolStripMenuItem"
        Me.ÚjToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.ÚjToolStripMenuItem.Text = "Új"
        '
        'TörlésToolStripMenuItem
        '
        Me.TörlésToolStripMenuItem.Name = "TörlésToolStripMenuItem"
        Me.TörlésToolStripMenuItem.Size = New System.Drawing.Size(89, 22)
        Me.TörlésToolStripMenuItem.Text = "Törlés"
        '
        'NewSiteBox
        '
        Me.NewSiteBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NewSiteBox.Enabled = False
        Me.NewSiteBox.Location = New System.Drawing.Point(12, 215)
        Me.NewSiteBox.MaxLength = 0
        Me.NewSiteBox.Name = "NewSiteBox"
        Me.NewSiteBox.Size = New System.Drawing.Size(301, 20)
        Me.NewSiteBox.TabIndex = 1
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.Color.Transparent
        Me.OKButton.Enabled = False
        Me.OKButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.OKButton.Location = New System.Drawing.Point(407, 212)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'SafetyLevelComboBox
        '
        Me.SafetyLevelComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SafetyLevelComboBox.FormattingEnabled = True
        Me.SafetyLevelComboBox.Items.AddRange(New Object() {"Megbízható", "Veszélyes"})
        Me.SafetyLevelComboBox.Location = New System.Drawing.Point(319, 214)
        Me.SafetyLevelComboBox.Name = "SafetyLevelComboBox"
        Me.SafetyLevelComboBox.Size = New System.Drawing.Size(82, 21)
        Me.SafetyLevelComboBox.TabIndex = 3
        '
        'MainPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BG
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(494, 270)
        Me.Controls.Add(Me.SafetyLevelComboBox)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.NewSiteBox)
        Me.Controls.Add(Me.SiteListBox)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainPanel"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WeBlock"
        Me.SiteListContext.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NewSiteBox As System.Windows.Forms.TextBox
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SiteListContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ÚjToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TörlésToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents SiteListBox As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents SafetyLevelComboBox As System.Windows.Forms.ComboBox

End Class
