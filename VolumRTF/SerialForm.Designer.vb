<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SerialForm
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SerialForm))
    Me.Label1 = New System.Windows.Forms.Label()
    Me.SerialBox = New System.Windows.Forms.MaskedTextBox()
    Me.ButtonOK = New System.Windows.Forms.Button()
    Me.ButtonCancel = New System.Windows.Forms.Button()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
    Me.Label1.Location = New System.Drawing.Point(0, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Padding = New System.Windows.Forms.Padding(10, 10, 0, 0)
    Me.Label1.Size = New System.Drawing.Size(393, 35)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "A VolumRTF ezen verziójának futtatásához kód szükséges!"
    '
    'SerialBox
    '
    Me.SerialBox.Location = New System.Drawing.Point(12, 48)
    Me.SerialBox.Mask = "AAAA - AAAA - AAAA - AAAA - AAAA"
    Me.SerialBox.Name = "SerialBox"
    Me.SerialBox.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
    Me.SerialBox.Size = New System.Drawing.Size(369, 20)
    Me.SerialBox.TabIndex = 1
    Me.SerialBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    '
    'ButtonOK
    '
    Me.ButtonOK.BackColor = System.Drawing.Color.Transparent
    Me.ButtonOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    Me.ButtonOK.Location = New System.Drawing.Point(306, 85)
    Me.ButtonOK.Name = "ButtonOK"
    Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
    Me.ButtonOK.TabIndex = 2
    Me.ButtonOK.Text = "&OK"
    Me.ButtonOK.UseVisualStyleBackColor = False
    '
    'ButtonCancel
    '
    Me.ButtonCancel.BackColor = System.Drawing.Color.Transparent
    Me.ButtonCancel.Location = New System.Drawing.Point(12, 85)
    Me.ButtonCancel.Name = "ButtonCancel"
    Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
    Me.ButtonCancel.TabIndex = 3
    Me.ButtonCancel.Text = "&Mégse"
    Me.ButtonCancel.UseVisualStyleBackColor = False
    '
    'SerialForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(393, 115)
    Me.ControlBox = False
    Me.Controls.Add(Me.ButtonCancel)
    Me.Controls.Add(Me.ButtonOK)
    Me.Controls.Add(Me.SerialBox)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "SerialForm"
    Me.ShowInTaskbar = False
    Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "VolumRTF v1.7.1"
    Me.TopMost = True
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents SerialBox As System.Windows.Forms.MaskedTextBox
  Friend WithEvents ButtonOK As System.Windows.Forms.Button
  Friend WithEvents ButtonCancel As System.Windows.Forms.Button
  Friend WithEvents GetSerialCodeLinkLabel As System.Windows.Forms.LinkLabel
End Class
