''' <summary>
''' Holds NumberOfCardsInteger cards built in a fixed order; Shuffle reorders them and DealCard
''' hands them out one at a time.
''' </summary>
Public Class DeckOfCards ' DeckOfCards class definition.

    ' Declare instance variable.
    Private Deck(NumberOfCardsInteger - 1) As Card 'Represents the deck.

    ' Declare instance variable.
    Private currentCard As Integer 'Index of the next Card to be dealt.

    '	The program uses the randomNumbers object to select a random Card during shuffling.
    Private Shared randomNumbers As New Random

    '	DeckOfCards's constructor initializes all instance variables.
    Public Sub New()

        ' Initialize Array faces that contains the face of the cards.
        Static faces() As String = _
           {"_11Ace", "_02Two", _
            "_03Three", "_04Four", "_05Five", "_06Six", "_07Seven", _
            "_08Eight", "_09Nine", "_10Ten", "_10Jack", _
            "_10Queen", "_10King", "_11Ace", "_02Two", _
            "_03Three", "_04Four", "_05Five", "_06Six", "_07Seven", _
            "_08Eight", "_09Nine", "_10Ten", "_10Jack", _
            "_10Queen", "_10King", "_11Ace", "_02Two", _
            "_03Three", "_04Four", "_05Five", "_06Six", "_07Seven", _
            "_08Eight", "_09Nine", "_10Ten", "_10Jack", _
            "_10Queen", "_10King", "_11Ace", "_02Two", _
            "_03Three", "_04Four", "_05Five", "_06Six", "_07Seven", _
            "_08Eight", "_09Nine", "_10Ten", "_10Jack", _
            "_10Queen", "_10King"}

        ' Initialize Array suits that contains the suit of the cards.
        Static suits() As String = _
           {"Hearts", "Diamonds", "Clubs", "Spades", "Hearts", _
             "Diamonds", "Clubs", "Spades", "Hearts", "Diamonds", _
             "Clubs", "Spades", "Hearts", "Diamonds", "Clubs", _
             "Spades"}

        ' Start dealing from the first Card.
        currentCard = 0

        ' Populate Deck with Card.
        For count As Integer = 0 To Deck.GetUpperBound(0)
            ' Face cycles with count Mod DivisorInteger and suit advances once every
            ' DivisorInteger cards; both indexes must stay within faces and suits or this throws.
            Deck(count) = New Card(faces(count Mod DivisorInteger), suits(count \ DivisorInteger))
        Next count
    End Sub

    '	Shuffle Method randomly places cards in their Positions 
    Public Sub Shuffle()
        'Swapped 52 Cards with randomly selected cards

        ' Next Statement sets currentCard back to zero.
        currentCard = 0 ' Resets currentCard.

        ' For each Card, pick another Card randomly and switch them.
        For first As Integer = 0 To Deck.GetUpperBound(0)

            ' Select Card to be switched randomly.
            Dim second As Integer = randomNumbers.Next(NumberOfCardsInteger)

            ' Perform switching standard algorithm.
            Dim temp As Card = Deck(first)
            ' Second may equal first, which leaves that card in place; swapping only moves cards,
            ' so the deck still holds each card exactly once.
            Deck(first) = Deck(second)
            Deck(second) = temp
        Next first
    End Sub

    '	Deal Method returns a single card in the Deck.
    Public Function DealCard() As Card
        'Check if the Cards have been completely dealt.
        If (currentCard > Deck.GetUpperBound(0)) Then
            ' Once every card is dealt this keeps returning Nothing until Shuffle resets
            ' currentCard, so callers must check for it.
            Return Nothing
        Else
            ' Assign current Card.
            Dim assignCard As Card = Deck(currentCard)

            ' Increment currentCard to point to next Card.
            currentCard += 1
            'Return the dealt card.
            Return assignCard
        End If
    End Function

End Class
