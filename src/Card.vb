'Represents a single card in a deck of cards
Public Class Card
    'Declare instance variables.
    Private face As String
    Private suit As String

    '	Constructor initializes card's face and suit.
    Sub New(ByVal cardFace As String, ByVal cardSuit As String)
        face = cardFace
        suit = cardSuit
    End Sub

    ' Return a string containing the face and suit.
    Public Overrides Function ToString() As String
        ' Face text is used as is, so "_11Ace" with "Hearts" gives "_11Ace of Hearts".
        Return face & " of " & suit
    End Function
End Class
