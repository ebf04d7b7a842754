<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the table through the program's own windows: the tests share its default forms and
''' Module1's globals, so they run one at a time.
''' </summary>
Friend Module Table

    ''' <summary>
    ''' Opens a fresh "Game Setup" window and clicks Continue, which sets the decks and credits
    ''' and opens a fresh "Dealer" window with an unshuffled deck.
    ''' </summary>
    Friend Function NewTable(Optional fourDecks As Boolean = False, Optional oneThousand As Boolean = False) As CardTestForm
        With CardDealer.My.MyProject.Forms
            .CardTestForm = Nothing
            .NumberDecksForm = Nothing
            .NumberDecksForm.Show()
            .NumberDecksForm.FourDecksRadioButton.Checked = fourDecks
            .NumberDecksForm.OneThousandRadioButton.Checked = oneThousand
            .NumberDecksForm.ContinueButton.PerformClick()
            Return .CardTestForm
        End With
    End Function

    ''' <summary>
    ''' Draws the first cards off the unshuffled deck, deals to the players and places every bet.
    ''' The deck runs Ace to King of Hearts, then Diamonds, Clubs and Spades; each player gets one
    ''' card in turn, then the dealer, then each player again and the dealer. Returns the dealer's
    ''' score when the deal itself ends the hand, as a dealer's blackjack does.
    ''' </summary>
    Friend Function Deal(dealer As CardTestForm, players As Integer, Optional drawn As Integer = 0,
                         Optional bet As String = "10") As String
        For card = 1 To drawn
            dealer.Deck.DealCard()
        Next
        Dim choices = {dealer.OnePlayerRadioButton, dealer.TwoPlayersRadioButton,
                       dealer.ThreePlayersRadioButton, dealer.FourPlayersRadioButton}
        choices(players - 1).Checked = True
        dealer.DealButton.PerformClick()
        For seat = 1 To players
            dealer.PlayersForm(seat).BetTextBox.Text = bet
        Next
        For seat = 1 To players - 1
            dealer.PlayersForm(seat).PlaceBetButton.PerformClick()
        Next
        Return Click(dealer.PlayersForm(players).PlaceBetButton)
    End Function

    ''' <summary>
    ''' Clicks a button. When the click ends the hand, closes the modal "Hand Complete" box and
    ''' returns the dealer's score as it stood then; otherwise returns Nothing.
    ''' </summary>
    Friend Function Click(button As Button) As String
        Dim dealerScore As String = Nothing
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.Text = "Hand Complete" Then
                            dealerScore = CardDealer.My.MyProject.Forms.CardTestForm.ScoreLabel.Text
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Return dealerScore
    End Function
End Module
