<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGame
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGame))
        Me.btnPlayAgain = New System.Windows.Forms.Button()
        Me.imagelistCars = New System.Windows.Forms.ImageList(Me.components)
        Me.lblPlayer1Score = New System.Windows.Forms.Label()
        Me.lblPlayer2Score = New System.Windows.Forms.Label()
        Me.lblResult = New System.Windows.Forms.Label()
        Me.lblTurn = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnPlayAgain
        '
        Me.btnPlayAgain.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlayAgain.ForeColor = System.Drawing.Color.Blue
        Me.btnPlayAgain.Location = New System.Drawing.Point(260, 38)
        Me.btnPlayAgain.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnPlayAgain.Name = "btnPlayAgain"
        Me.btnPlayAgain.Size = New System.Drawing.Size(446, 98)
        Me.btnPlayAgain.TabIndex = 0
        Me.btnPlayAgain.Text = "Play Again"
        Me.btnPlayAgain.UseVisualStyleBackColor = True
        Me.btnPlayAgain.Visible = False
        '
        'imagelistCars
        '
        Me.imagelistCars.ImageStream = CType(resources.GetObject("imagelistCars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagelistCars.TransparentColor = System.Drawing.Color.Transparent
        Me.imagelistCars.Images.SetKeyName(0, "1907_Rolls_Royce_Silver_Ghost.jpg")
        Me.imagelistCars.Images.SetKeyName(1, "1909_Ford_Model_T.jpg")
        Me.imagelistCars.Images.SetKeyName(2, "1909_Opel_Coupe.jpg")
        Me.imagelistCars.Images.SetKeyName(3, "1910_American_Underslung.jpg")
        Me.imagelistCars.Images.SetKeyName(4, "1911_Daimler.jpg")
        Me.imagelistCars.Images.SetKeyName(5, "1911_Ford_Model_T_Touring_2.jpg")
        Me.imagelistCars.Images.SetKeyName(6, "1911_Marmon.jpg")
        Me.imagelistCars.Images.SetKeyName(7, "1911_Maxwell_Roadster.jpg")
        Me.imagelistCars.Images.SetKeyName(8, "1911_Renault.jpg")
        Me.imagelistCars.Images.SetKeyName(9, "1912_Packard_Landaulet.jpg")
        Me.imagelistCars.Images.SetKeyName(10, "1912MercerRaceabout.jpg")
        Me.imagelistCars.Images.SetKeyName(11, "1913_Cadillac.jpg")
        Me.imagelistCars.Images.SetKeyName(12, "1914.jpg")
        Me.imagelistCars.Images.SetKeyName(13, "1928_Mercedes-Benz.jpg")
        Me.imagelistCars.Images.SetKeyName(14, "1929_Bentley.jpg")
        Me.imagelistCars.Images.SetKeyName(15, "Bugatti.jpg")
        Me.imagelistCars.Images.SetKeyName(16, "Itala.jpg")
        Me.imagelistCars.Images.SetKeyName(17, "White.jpg")
        '
        'lblPlayer1Score
        '
        Me.lblPlayer1Score.AutoSize = True
        Me.lblPlayer1Score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer1Score.ForeColor = System.Drawing.Color.Blue
        Me.lblPlayer1Score.Location = New System.Drawing.Point(488, 842)
        Me.lblPlayer1Score.Name = "lblPlayer1Score"
        Me.lblPlayer1Score.Size = New System.Drawing.Size(184, 29)
        Me.lblPlayer1Score.TabIndex = 1
        Me.lblPlayer1Score.Text = "lblPlayer1Score"
        '
        'lblPlayer2Score
        '
        Me.lblPlayer2Score.AutoSize = True
        Me.lblPlayer2Score.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlayer2Score.ForeColor = System.Drawing.Color.Blue
        Me.lblPlayer2Score.Location = New System.Drawing.Point(773, 842)
        Me.lblPlayer2Score.Name = "lblPlayer2Score"
        Me.lblPlayer2Score.Size = New System.Drawing.Size(184, 29)
        Me.lblPlayer2Score.TabIndex = 2
        Me.lblPlayer2Score.Text = "lblPlayer2Score"
        '
        'lblResult
        '
        Me.lblResult.AutoSize = True
        Me.lblResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Blue
        Me.lblResult.Location = New System.Drawing.Point(1169, 842)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(86, 29)
        Me.lblResult.TabIndex = 3
        Me.lblResult.Text = "Label3"
        '
        'lblTurn
        '
        Me.lblTurn.AutoSize = True
        Me.lblTurn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurn.ForeColor = System.Drawing.Color.Blue
        Me.lblTurn.Location = New System.Drawing.Point(148, 842)
        Me.lblTurn.Name = "lblTurn"
        Me.lblTurn.Size = New System.Drawing.Size(86, 29)
        Me.lblTurn.TabIndex = 4
        Me.lblTurn.Text = "Label3"
        '
        'frmGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1902, 1028)
        Me.Controls.Add(Me.lblTurn)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.lblPlayer2Score)
        Me.Controls.Add(Me.lblPlayer1Score)
        Me.Controls.Add(Me.btnPlayAgain)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "frmGame"
        Me.Text = "VALROVO Concentration Game"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPlayAgain As System.Windows.Forms.Button
    Friend WithEvents imagelistCars As System.Windows.Forms.ImageList
    Friend WithEvents lblPlayer1Score As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2Score As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents lblTurn As System.Windows.Forms.Label

End Class
