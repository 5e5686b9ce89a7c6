''' <summary>
''' Runs a two-player memory game: Load builds a grid of clickable boxes, each secretly assigned one
''' picture so that no picture appears more than twice, and shows a cover image on every box.
''' PictureBox_Click then handles clicks in pairs, using numClicks to tell a first pick from a
''' second. pb1/pbNum1 carry the first pick over to the second click. A match disables both boxes
''' and scores a point for the current player. A miss pauses, covers both boxes again and passes the
''' turn.
''' </summary>
Public Class frmGame
    ''' <summary>
    ''' These arrays are indexed from 1 to numBoxes, and slot 0 is left empty. Each box's Tag holds
    ''' its index, which links a box to its real face and picture number.
    ''' </summary>
    Dim PictureBoxes(numBoxes) As PictureBox
    Dim Images(numBoxes) As Image
    Dim ImageNums(numBoxes) As Integer
    ''' <summary>
    ''' Counts how often each picture number has been dealt. The Load loop rejects a number whose
    ''' count has reached 2, so every picture appears at most twice.
    ''' </summary>
    Dim ImagesUsed(numImages) As Integer
    Dim numRows, numCols, spacing As Integer
    Dim numClicks As Integer = 0
    Dim player1Score, player2Score As Integer
    Dim gameOver As Boolean = False
    Dim pbNum As Integer
    Dim pbNum1, pbNum2 As Integer
    Dim pb1, pb2 As PictureBox

    Private Sub button_click(sender As Object, e As EventArgs)
        Dim btn As Button = CType(sender, Button)
        btn.BackColor = Color.Red
    End Sub

    Private Sub btnPlayAgain_Click(sender As Object, e As EventArgs) Handles btnPlayAgain.Click
        frmSetUp.Show()
        Me.Close()
    End Sub

    Private Sub frmGame_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Picks the grid shape and cell spacing for the three supported board sizes.
        If numBoxes = 12 Then
            numRows = 3
            numCols = 4
            spacing = 150
        ElseIf numBoxes = 24 Then
            numRows = 4
            numCols = 6
            spacing = 120
        ElseIf numBoxes = 36 Then
            numRows = 4
            numCols = 9
            spacing = 120
        End If


        Dim i As Integer
        Dim image As Integer
        Dim loadedImage As Boolean
        Dim inc As Integer = 1000
        lblTurn.Text = player + ", it is your turn"
        player1Score = 0
        player2Score = 0
        lblPlayer1Score.Text = player1 + "'s score: " + CStr(player1Score)
        lblPlayer2Score.Text = player2 + "'s score: " + CStr(player2Score)
        lblResult.Text = ""
        loadedImage = False
        For i = 1 To numBoxes
            Dim my_pictureBox As New PictureBox
            my_pictureBox.SizeMode = PictureBoxSizeMode.Zoom

            Me.Controls.Add(my_pictureBox)
            loadedImage = False
            Do Until loadedImage

                ' Rnd returns a value in [0, 1), so this gives a number from 1 to numImages. The
                ' loop keeps drawing until it hits a picture used fewer than twice.
                image = CInt(Math.Floor(numImages * Rnd())) + 1
                If ImagesUsed(image) < 2 Then
                    my_pictureBox.Image = Picture(image)
                    ImagesUsed(image) += 1
                    ImageNums(i) = image
                    loadedImage = True
                End If
            Loop

            my_pictureBox.Tag = i
            ' Keeps the real face in Images and then covers the box with the door image, so the
            ' face is shown only when the box is clicked.
            Me.Images(i) = my_pictureBox.Image
            my_pictureBox.Image = Form3.door.Image
            ' Fills the grid row by row. For example, with numCols = 4 and spacing = 150, box i =
            ' 6 gives Left = (5 Mod 4)*150+30 = 180 and Top = (5\4)*150+30 = 180.
            my_pictureBox.Left = ((i - 1) Mod numCols) * spacing + 30
            my_pictureBox.Top = ((i - 1) \ numCols) * spacing + 30
            my_pictureBox.Show()

            my_pictureBox.Enabled = True
            If my_pictureBox.Height < 100 Then
                my_pictureBox.Height = 100
            End If
            PictureBoxes(i) = my_pictureBox

            AddHandler my_pictureBox.Click, AddressOf PictureBox_Click

        Next i
    End Sub

    Private Sub PictureBox_Click(sender As Object, e As EventArgs)

        ' Once the game is over, clicks on boxes have no effect.
        If gameOver = False Then

            numClicks += 1

            If numClicks = 2 Then
                ' Clicking the first box again does not count as a second pick, so the click count
                ' goes back to 1.
                If sender Is pb1 Then
                    numClicks = 1
                    Exit Sub
                End If

                pb2 = CType(sender, PictureBox)
                pbNum2 = CInt(pb2.Tag)
                pb2.Image = Me.Images(pbNum2)

                ' Repaint now and hand the drawing to the display (Mono sends it only when events
                ' are processed), because the Sleep below blocks the UI thread and the second face
                ' would otherwise never be drawn.
                pb2.Refresh()
                Application.DoEvents()
                numClicks = 0

                ' A match is decided by comparing picture numbers, not the Image objects.
                ' Disabling both boxes stops them from being picked again.
                If ImageNums(pbNum1) = ImageNums(pbNum2) Then
                    pb1.Enabled = False
                    pb2.Enabled = False

                    If player = player1 Then
                        player1Score += 1
                    Else
                        player2Score += 1
                    End If

                    ' Each point stands for one found pair, so the game ends once all numImages
                    ' pairs have been claimed.
                    If player1Score + player2Score >= numImages Then
                        gameOver = True
                        If player1Score > player2Score Then
                            lblResult.Text = "Congratulations, " + player1 + ", you won."
                        ElseIf player2Score > player1Score Then
                            lblResult.Text = "Congratulations, " + player2 + ", you won."
                        Else
                            lblResult.Text = "You tied."
                        End If
                        btnPlayAgain.Visible = True
                    End If

                    ' After a match, the turn passes to the other player unless
                    ' stillYourTurnAfterAMatch is set.
                    If Not stillYourTurnAfterAMatch Then
                        If player = player1 Then
                            player = player2
                        Else
                            player = player1
                        End If
                    End If
                Else
                    ' Blocks for delay milliseconds so both faces stay visible before they are
                    ' covered again.
                    Threading.Thread.Sleep(delay)
                    If player = player1 Then
                        player = player2
                    Else
                        player = player1
                    End If

                    pb1.Image = Form3.door.Image
                    pb2.Image = Form3.door.Image


                End If

                lblTurn.Text = player + ", it is your turn."
                lblPlayer1Score.Text = player1 + "'s score: " + CStr(player1Score)
                lblPlayer2Score.Text = player2 + "'s score: " + CStr(player2Score)

            Else
                ' On a first pick, the box is remembered and its face is shown. Refresh paints it
                ' right away.
                pb1 = CType(sender, PictureBox)
                pbNum1 = CInt(pb1.Tag)
                pb1.Image = Me.Images(pbNum1)

                pb1.Refresh()

            End If
        End If

    End Sub
End Class
