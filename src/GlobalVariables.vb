''' <summary>
''' Project-wide shared state: three player strings, two counts, a delay, a Boolean flag, and one
''' image list that starts empty.
''' </summary>
Module GlobalVariables
    Public player As String
    Public player1 As String
    Public player2 As String
    Public numBoxes As Integer
    Public numImages As Integer
    Public Picture As New List(Of Image)
    Public delay As Integer
    Public stillYourTurnAfterAMatch As Boolean
End Module
