''' <summary>
''' Reads the setup choices into shared game variables (board size, player names, who starts,
''' whether a match keeps the turn, reveal delay), fills the Picture list from Form3's images, then
''' hides this form and opens frmGame.
''' </summary>
Public Class frmSetUp
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click

        ' With no size button checked, the board defaults to 12 boxes.
        If rbtn12.Checked = False And rbtn24.Checked = False And rbtn36.Checked = False Then
            numBoxes = 12
        ElseIf rbtn12.Checked = True Then
            numBoxes = 12
        ElseIf rbtn24.Checked = True Then
            numBoxes = 24
        ElseIf rbtn36.Checked = True Then
            numBoxes = 36
        End If


        ' determines who goes first
        If txtName1.Text = "" Then
            player1 = "Player 1"
        Else
            player1 = txtName1.Text
        End If

        If txtName2.Text = "" Then
            player2 = "Player 2"
        Else
            player2 = txtName2.Text
        End If

        ' Randomize seeds Rnd from the timer, so the starting player varies between runs.
        Randomize()
        If Rnd() > 0.5 Then
            player = player1
        Else
            player = player2
        End If

        If rbtnYes.Checked = False And rbtnNo.Checked = False Then
            stillYourTurnAfterAMatch = False
        ElseIf rbtnYes.Checked Then
            stillYourTurnAfterAMatch = True
        ElseIf rbtnNo.Checked Then
            stillYourTurnAfterAMatch = False
        End If

        ' The selected item is read as seconds and turned into milliseconds; a result of 0 falls
        ' back to 2000.
        delay = cmbDelay.SelectedItem * 1000

        If delay = 0 Then
            delay = 2000
        End If

        ' Each image fills two boxes, so 12 boxes need 6 images.
        numImages = numBoxes / 2

        ' Adding pb1 twice puts pb1 through pb18 at indices 1 to 18 and door at 19.
        Picture.Add(Form3.pb1.Image)
        Picture.Add(Form3.pb1.Image)
        Picture.Add(Form3.pb2.Image)
        Picture.Add(Form3.pb3.Image)
        Picture.Add(Form3.pb4.Image)
        Picture.Add(Form3.pb5.Image)
        Picture.Add(Form3.pb6.Image)
        Picture.Add(Form3.pb7.Image)
        Picture.Add(Form3.pb8.Image)
        Picture.Add(Form3.pb9.Image)
        Picture.Add(Form3.pb10.Image)
        Picture.Add(Form3.pb11.Image)
        Picture.Add(Form3.pb12.Image)
        Picture.Add(Form3.pb13.Image)
        Picture.Add(Form3.pb14.Image)
        Picture.Add(Form3.pb15.Image)
        Picture.Add(Form3.pb16.Image)
        Picture.Add(Form3.pb17.Image)
        Picture.Add(Form3.pb18.Image)
        Picture.Add(Form3.door.Image)

        Me.Hide()
        frmGame.Show()
        frmGame.Width = 1200
        frmGame.Height = 1000

    End Sub

    Private Sub cmbDelay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDelay.SelectedIndexChanged
        ' This raw value is replaced by the scaled one when Start is clicked.
        delay = cmbDelay.SelectedItem
    End Sub
End Class
