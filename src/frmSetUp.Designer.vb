<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetUp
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
        Me.components = New System.ComponentModel.Container()
        Me.rbtn12 = New System.Windows.Forms.RadioButton()
        Me.rbtn24 = New System.Windows.Forms.RadioButton()
        Me.rbtn36 = New System.Windows.Forms.RadioButton()
        Me.gboxSize = New System.Windows.Forms.GroupBox()
        Me.txtName1 = New System.Windows.Forms.TextBox()
        Me.txtName2 = New System.Windows.Forms.TextBox()
        Me.gboxNames = New System.Windows.Forms.GroupBox()
        Me.rbtnYes = New System.Windows.Forms.RadioButton()
        Me.rbtnNo = New System.Windows.Forms.RadioButton()
        Me.gboxYesNo = New System.Windows.Forms.GroupBox()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmbDelay = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gboxSize.SuspendLayout()
        Me.gboxNames.SuspendLayout()
        Me.gboxYesNo.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbtn12
        '
        Me.rbtn12.AutoSize = True
        Me.rbtn12.Location = New System.Drawing.Point(27, 18)
        Me.rbtn12.Name = "rbtn12"
        Me.rbtn12.Size = New System.Drawing.Size(37, 17)
        Me.rbtn12.TabIndex = 0
        Me.rbtn12.TabStop = True
        Me.rbtn12.Text = "12"
        Me.rbtn12.UseVisualStyleBackColor = True
        '
        'rbtn24
        '
        Me.rbtn24.AutoSize = True
        Me.rbtn24.Location = New System.Drawing.Point(27, 63)
        Me.rbtn24.Name = "rbtn24"
        Me.rbtn24.Size = New System.Drawing.Size(37, 17)
        Me.rbtn24.TabIndex = 1
        Me.rbtn24.TabStop = True
        Me.rbtn24.Text = "24"
        Me.rbtn24.UseVisualStyleBackColor = True
        '
        'rbtn36
        '
        Me.rbtn36.AutoSize = True
        Me.rbtn36.Location = New System.Drawing.Point(27, 108)
        Me.rbtn36.Name = "rbtn36"
        Me.rbtn36.Size = New System.Drawing.Size(37, 17)
        Me.rbtn36.TabIndex = 2
        Me.rbtn36.TabStop = True
        Me.rbtn36.Text = "36"
        Me.rbtn36.UseVisualStyleBackColor = True
        '
        'gboxSize
        '
        Me.gboxSize.Controls.Add(Me.rbtn36)
        Me.gboxSize.Controls.Add(Me.rbtn24)
        Me.gboxSize.Controls.Add(Me.rbtn12)
        Me.gboxSize.Location = New System.Drawing.Point(35, 39)
        Me.gboxSize.Name = "gboxSize"
        Me.gboxSize.Size = New System.Drawing.Size(116, 146)
        Me.gboxSize.TabIndex = 3
        Me.gboxSize.TabStop = False
        Me.gboxSize.Text = "What size of game?"
        '
        'txtName1
        '
        Me.txtName1.Location = New System.Drawing.Point(11, 46)
        Me.txtName1.Name = "txtName1"
        Me.txtName1.Size = New System.Drawing.Size(120, 20)
        Me.txtName1.TabIndex = 5
        '
        'txtName2
        '
        Me.txtName2.Location = New System.Drawing.Point(11, 81)
        Me.txtName2.Name = "txtName2"
        Me.txtName2.Size = New System.Drawing.Size(120, 20)
        Me.txtName2.TabIndex = 6
        '
        'gboxNames
        '
        Me.gboxNames.Controls.Add(Me.txtName2)
        Me.gboxNames.Controls.Add(Me.txtName1)
        Me.gboxNames.Location = New System.Drawing.Point(223, 39)
        Me.gboxNames.Name = "gboxNames"
        Me.gboxNames.Size = New System.Drawing.Size(144, 125)
        Me.gboxNames.TabIndex = 7
        Me.gboxNames.TabStop = False
        Me.gboxNames.Text = "Please enter your names:"
        '
        'rbtnYes
        '
        Me.rbtnYes.AutoSize = True
        Me.rbtnYes.Location = New System.Drawing.Point(38, 41)
        Me.rbtnYes.Name = "rbtnYes"
        Me.rbtnYes.Size = New System.Drawing.Size(43, 17)
        Me.rbtnYes.TabIndex = 8
        Me.rbtnYes.TabStop = True
        Me.rbtnYes.Text = "Yes"
        Me.rbtnYes.UseVisualStyleBackColor = True
        '
        'rbtnNo
        '
        Me.rbtnNo.AutoSize = True
        Me.rbtnNo.Location = New System.Drawing.Point(106, 41)
        Me.rbtnNo.Name = "rbtnNo"
        Me.rbtnNo.Size = New System.Drawing.Size(39, 17)
        Me.rbtnNo.TabIndex = 9
        Me.rbtnNo.TabStop = True
        Me.rbtnNo.Text = "No"
        Me.rbtnNo.UseVisualStyleBackColor = True
        '
        'gboxYesNo
        '
        Me.gboxYesNo.Controls.Add(Me.rbtnNo)
        Me.gboxYesNo.Controls.Add(Me.rbtnYes)
        Me.gboxYesNo.Location = New System.Drawing.Point(425, 40)
        Me.gboxYesNo.Name = "gboxYesNo"
        Me.gboxYesNo.Size = New System.Drawing.Size(181, 79)
        Me.gboxYesNo.TabIndex = 10
        Me.gboxYesNo.TabStop = False
        Me.gboxYesNo.Text = "When a player matches 2 images, does it remain her turn?"
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(443, 169)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(141, 41)
        Me.btnStart.TabIndex = 11
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'cmbDelay
        '
        Me.cmbDelay.FormattingEnabled = True
        Me.cmbDelay.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cmbDelay.Location = New System.Drawing.Point(55, 38)
        Me.cmbDelay.Name = "cmbDelay"
        Me.cmbDelay.Size = New System.Drawing.Size(120, 21)
        Me.cmbDelay.TabIndex = 12
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbDelay)
        Me.GroupBox1.Location = New System.Drawing.Point(179, 212)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(219, 74)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "When a player doesn't get a match, for how long do the 2 images stay exposed?"
        '
        'frmSetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 338)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.gboxYesNo)
        Me.Controls.Add(Me.gboxNames)
        Me.Controls.Add(Me.gboxSize)
        Me.Name = "frmSetUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VALROVO Concentration Game: Setting Up"
        Me.gboxSize.ResumeLayout(False)
        Me.gboxSize.PerformLayout()
        Me.gboxNames.ResumeLayout(False)
        Me.gboxNames.PerformLayout()
        Me.gboxYesNo.ResumeLayout(False)
        Me.gboxYesNo.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rbtn12 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn24 As System.Windows.Forms.RadioButton
    Friend WithEvents rbtn36 As System.Windows.Forms.RadioButton
    Friend WithEvents gboxSize As System.Windows.Forms.GroupBox
    Friend WithEvents txtName1 As System.Windows.Forms.TextBox
    Friend WithEvents txtName2 As System.Windows.Forms.TextBox
    Friend WithEvents gboxNames As System.Windows.Forms.GroupBox
    Friend WithEvents rbtnYes As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnNo As System.Windows.Forms.RadioButton
    Friend WithEvents gboxYesNo As System.Windows.Forms.GroupBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cmbDelay As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As GroupBox
End Class
