<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.pb18 = New System.Windows.Forms.PictureBox()
        Me.pb17 = New System.Windows.Forms.PictureBox()
        Me.pb16 = New System.Windows.Forms.PictureBox()
        Me.pb15 = New System.Windows.Forms.PictureBox()
        Me.pb14 = New System.Windows.Forms.PictureBox()
        Me.pb13 = New System.Windows.Forms.PictureBox()
        Me.pb12 = New System.Windows.Forms.PictureBox()
        Me.pb11 = New System.Windows.Forms.PictureBox()
        Me.pb10 = New System.Windows.Forms.PictureBox()
        Me.pb9 = New System.Windows.Forms.PictureBox()
        Me.pb8 = New System.Windows.Forms.PictureBox()
        Me.pb7 = New System.Windows.Forms.PictureBox()
        Me.pb6 = New System.Windows.Forms.PictureBox()
        Me.pb5 = New System.Windows.Forms.PictureBox()
        Me.pb4 = New System.Windows.Forms.PictureBox()
        Me.pb3 = New System.Windows.Forms.PictureBox()
        Me.pb2 = New System.Windows.Forms.PictureBox()
        Me.pb1 = New System.Windows.Forms.PictureBox()
        Me.door = New System.Windows.Forms.PictureBox()
        CType(Me.pb18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.door, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb18
        '
        Me.pb18.Image = My.Resources.Resources._1913_Cadillac1
        Me.pb18.Location = New System.Drawing.Point(623, 360)
        Me.pb18.Name = "pb18"
        Me.pb18.Size = New System.Drawing.Size(45, 47)
        Me.pb18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb18.TabIndex = 17
        Me.pb18.TabStop = False
        '
        'pb17
        '
        Me.pb17.Image = My.Resources.Resources._1910_American_Underslung
        Me.pb17.Location = New System.Drawing.Point(510, 360)
        Me.pb17.Name = "pb17"
        Me.pb17.Size = New System.Drawing.Size(45, 47)
        Me.pb17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb17.TabIndex = 16
        Me.pb17.TabStop = False
        '
        'pb16
        '
        Me.pb16.Image = My.Resources.Resources._1911_Renault
        Me.pb16.Location = New System.Drawing.Point(397, 360)
        Me.pb16.Name = "pb16"
        Me.pb16.Size = New System.Drawing.Size(45, 47)
        Me.pb16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb16.TabIndex = 15
        Me.pb16.TabStop = False
        '
        'pb15
        '
        Me.pb15.Image = My.Resources.Resources._1914
        Me.pb15.Location = New System.Drawing.Point(284, 360)
        Me.pb15.Name = "pb15"
        Me.pb15.Size = New System.Drawing.Size(45, 47)
        Me.pb15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb15.TabIndex = 14
        Me.pb15.TabStop = False
        '
        'pb14
        '
        Me.pb14.Image = My.Resources.Resources.Bugatti
        Me.pb14.Location = New System.Drawing.Point(171, 360)
        Me.pb14.Name = "pb14"
        Me.pb14.Size = New System.Drawing.Size(45, 47)
        Me.pb14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb14.TabIndex = 13
        Me.pb14.TabStop = False
        '
        'pb13
        '
        Me.pb13.Image = My.Resources.Resources.Itala
        Me.pb13.Location = New System.Drawing.Point(58, 360)
        Me.pb13.Name = "pb13"
        Me.pb13.Size = New System.Drawing.Size(45, 47)
        Me.pb13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb13.TabIndex = 12
        Me.pb13.TabStop = False
        '
        'pb12
        '
        Me.pb12.Image = My.Resources.Resources._1912MercerRaceabout1
        Me.pb12.Location = New System.Drawing.Point(623, 205)
        Me.pb12.Name = "pb12"
        Me.pb12.Size = New System.Drawing.Size(45, 47)
        Me.pb12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb12.TabIndex = 11
        Me.pb12.TabStop = False
        '
        'pb11
        '
        Me.pb11.Image = My.Resources.Resources.White
        Me.pb11.Location = New System.Drawing.Point(510, 205)
        Me.pb11.Name = "pb11"
        Me.pb11.Size = New System.Drawing.Size(45, 47)
        Me.pb11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb11.TabIndex = 10
        Me.pb11.TabStop = False
        '
        'pb10
        '
        Me.pb10.Image = My.Resources.Resources._1928_Mercedes_Benz
        Me.pb10.Location = New System.Drawing.Point(397, 205)
        Me.pb10.Name = "pb10"
        Me.pb10.Size = New System.Drawing.Size(45, 47)
        Me.pb10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb10.TabIndex = 9
        Me.pb10.TabStop = False
        '
        'pb9
        '
        Me.pb9.Image = My.Resources.Resources._1929_Bentley
        Me.pb9.Location = New System.Drawing.Point(284, 205)
        Me.pb9.Name = "pb9"
        Me.pb9.Size = New System.Drawing.Size(45, 47)
        Me.pb9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb9.TabIndex = 8
        Me.pb9.TabStop = False
        '
        'pb8
        '
        Me.pb8.Image = My.Resources.Resources._1912_Packard_Landaulet
        Me.pb8.Location = New System.Drawing.Point(171, 205)
        Me.pb8.Name = "pb8"
        Me.pb8.Size = New System.Drawing.Size(45, 47)
        Me.pb8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb8.TabIndex = 7
        Me.pb8.TabStop = False
        '
        'pb7
        '
        Me.pb7.Image = My.Resources.Resources._1911_Maxwell_Roadster
        Me.pb7.Location = New System.Drawing.Point(58, 205)
        Me.pb7.Name = "pb7"
        Me.pb7.Size = New System.Drawing.Size(45, 47)
        Me.pb7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb7.TabIndex = 6
        Me.pb7.TabStop = False
        '
        'pb6
        '
        Me.pb6.Image = My.Resources.Resources._1911_Marmon
        Me.pb6.Location = New System.Drawing.Point(625, 50)
        Me.pb6.Name = "pb6"
        Me.pb6.Size = New System.Drawing.Size(45, 47)
        Me.pb6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb6.TabIndex = 5
        Me.pb6.TabStop = False
        '
        'pb5
        '
        Me.pb5.Image = My.Resources.Resources._1911_Ford_Model_T_Touring_2
        Me.pb5.Location = New System.Drawing.Point(510, 50)
        Me.pb5.Name = "pb5"
        Me.pb5.Size = New System.Drawing.Size(45, 47)
        Me.pb5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb5.TabIndex = 4
        Me.pb5.TabStop = False
        '
        'pb4
        '
        Me.pb4.Image = My.Resources.Resources._1911_Daimler
        Me.pb4.Location = New System.Drawing.Point(397, 50)
        Me.pb4.Name = "pb4"
        Me.pb4.Size = New System.Drawing.Size(45, 47)
        Me.pb4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb4.TabIndex = 3
        Me.pb4.TabStop = False
        '
        'pb3
        '
        Me.pb3.Image = My.Resources.Resources._1909_Opel_Coupe
        Me.pb3.Location = New System.Drawing.Point(284, 50)
        Me.pb3.Name = "pb3"
        Me.pb3.Size = New System.Drawing.Size(45, 47)
        Me.pb3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb3.TabIndex = 2
        Me.pb3.TabStop = False
        '
        'pb2
        '
        Me.pb2.Image = My.Resources.Resources._1909_Ford_Model_T
        Me.pb2.Location = New System.Drawing.Point(171, 50)
        Me.pb2.Name = "pb2"
        Me.pb2.Size = New System.Drawing.Size(45, 47)
        Me.pb2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb2.TabIndex = 1
        Me.pb2.TabStop = False
        '
        'pb1
        '
        Me.pb1.Image = My.Resources.Resources._1907_Rolls_Royce_Silver_Ghost
        Me.pb1.Location = New System.Drawing.Point(58, 50)
        Me.pb1.Name = "pb1"
        Me.pb1.Size = New System.Drawing.Size(45, 47)
        Me.pb1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb1.TabIndex = 0
        Me.pb1.TabStop = False
        '
        'door
        '
        Me.door.Image = CType(resources.GetObject("door.Image"), System.Drawing.Image)
        Me.door.Location = New System.Drawing.Point(171, 478)
        Me.door.Name = "door"
        Me.door.Size = New System.Drawing.Size(45, 47)
        Me.door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.door.TabIndex = 18
        Me.door.TabStop = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1232, 627)
        Me.Controls.Add(Me.door)
        Me.Controls.Add(Me.pb18)
        Me.Controls.Add(Me.pb17)
        Me.Controls.Add(Me.pb16)
        Me.Controls.Add(Me.pb15)
        Me.Controls.Add(Me.pb14)
        Me.Controls.Add(Me.pb13)
        Me.Controls.Add(Me.pb12)
        Me.Controls.Add(Me.pb11)
        Me.Controls.Add(Me.pb10)
        Me.Controls.Add(Me.pb9)
        Me.Controls.Add(Me.pb8)
        Me.Controls.Add(Me.pb7)
        Me.Controls.Add(Me.pb6)
        Me.Controls.Add(Me.pb5)
        Me.Controls.Add(Me.pb4)
        Me.Controls.Add(Me.pb3)
        Me.Controls.Add(Me.pb2)
        Me.Controls.Add(Me.pb1)
        Me.Name = "Form3"
        Me.Text = "Form3"
        CType(Me.pb18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.door, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pb1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb5 As System.Windows.Forms.PictureBox
    Friend WithEvents pb6 As System.Windows.Forms.PictureBox
    Friend WithEvents pb7 As System.Windows.Forms.PictureBox
    Friend WithEvents pb8 As System.Windows.Forms.PictureBox
    Friend WithEvents pb9 As System.Windows.Forms.PictureBox
    Friend WithEvents pb10 As System.Windows.Forms.PictureBox
    Friend WithEvents pb11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb12 As System.Windows.Forms.PictureBox
    Friend WithEvents pb13 As System.Windows.Forms.PictureBox
    Friend WithEvents pb14 As System.Windows.Forms.PictureBox
    Friend WithEvents pb15 As System.Windows.Forms.PictureBox
    Friend WithEvents pb16 As System.Windows.Forms.PictureBox
    Friend WithEvents pb17 As System.Windows.Forms.PictureBox
    Friend WithEvents pb18 As System.Windows.Forms.PictureBox
    Friend WithEvents door As System.Windows.Forms.PictureBox
End Class
