Public Class TableTests

    Private Shared Function DealAll(deck As DeckOfCards) As List(Of String)
        Dim cards As New List(Of String)
        Dim card = deck.DealCard()
        While card IsNot Nothing
            cards.Add(card.ToString)
            card = deck.DealCard()
        End While
        Return cards
    End Function

    <Fact>
    Public Sub ShuffleKeepsEveryCardAndRestartsDealing()
        Dim oneDeck = DealAll(NewTable().Deck)
        Assert.Equal(52, oneDeck.Distinct().Count())
        Assert.Equal(52, oneDeck.Count)
        Assert.Equal("_11Ace of Hearts", oneDeck.First())
        Assert.Equal("_10King of Spades", oneDeck.Last())

        Dim dealer = NewTable(fourDecks:=True)
        Dim fourDecks = DealAll(dealer.Deck)
        Assert.Equal(208, fourDecks.Count)
        Assert.Equal(oneDeck.OrderBy(Function(card) card), fourDecks.Distinct().OrderBy(Function(card) card))
        Assert.All(fourDecks.GroupBy(Function(card) card), Sub(copies) Assert.Equal(4, copies.Count()))

        dealer.ShuffleButton.PerformClick()
        Dim shuffled = DealAll(dealer.Deck)
        Assert.Equal(fourDecks.OrderBy(Function(card) card), shuffled.OrderBy(Function(card) card))
        Assert.NotEqual(fourDecks, shuffled)
        Assert.Null(dealer.Deck.DealCard())

        ' The last four cards, Ten to King of Spades, give the player and the dealer 20 each. A
        ' hit on the empty deck shuffles it again and always ends the hand at 21 or over.
        dealer = NewTable()
        Deal(dealer, 1, drawn:=48)
        dealer.PlayersForm(1).HitButton.PerformClick()
        Assert.False(dealer.PlayersForm(1).HitButton.Enabled)
        Assert.NotNull(Click(dealer.DealerHitButton))
    End Sub

    <Fact>
    Public Sub DealOpensPlayerWindowsAndTheLastBetDealsTwoCardsEach()
        Dim dealer = NewTable()
        Credits(2) = "150"
        dealer.TwoPlayersRadioButton.Checked = True
        dealer.DealButton.PerformClick()
        Dim first = dealer.PlayersForm(1), second = dealer.PlayersForm(2)
        Assert.Equal("Player 2", second.Text)
        Assert.True(first.Visible And second.Visible)
        Assert.Null(dealer.PlayersForm(3))
        Assert.Equal("150", second.TotalCreditsLabel.Text)

        Assert.False(second.Enabled)
        first.BetTextBox.Text = "ten"
        first.PlaceBetButton.PerformClick()
        Assert.True(first.PlaceBetButton.Enabled)
        first.BetTextBox.Text = "10"
        first.PlaceBetButton.PerformClick()
        Assert.True(second.Enabled)
        Assert.Equal("", first.ScoreLabel.Text)
        second.PlaceBetButton.PerformClick()

        ' Ace, Two and Three of Hearts go to the players and the dealer, then Four, Five and Six.
        Assert.Equal("Soft 15", first.ScoreLabel.Text)
        Assert.Equal("Hard 7", second.ScoreLabel.Text)
        Assert.Equal("Hard 9", dealer.ScoreLabel.Text)
        Assert.Equal("Dealer 6", first.DealerShowsLabel.Text)
        Assert.Equal("Dealer 6", second.DealerShowsLabel.Text)
        Assert.True(first.HitButton.Enabled)
        Assert.False(second.HitButton.Enabled)
    End Sub

    <Fact>
    Public Sub PlayersHitToSoftHardBustOrCharlieAndHandOnByStand()
        Dim dealer = NewTable()
        Deal(dealer, 2) ' Ace and Four of Hearts against Two and Five; the dealer has Three and Six.
        Dim first = dealer.PlayersForm(1), second = dealer.PlayersForm(2)
        first.HitButton.PerformClick() ' Seven: the ace drops to 1.
        Assert.Equal("Hard 12", first.ScoreLabel.Text)
        first.HitButton.PerformClick()
        first.HitButton.PerformClick() ' Eight, then Nine.
        Assert.Equal("Hard 29", first.ScoreLabel.Text)
        Assert.False(first.HitButton.Enabled Or first.StandButton.Enabled)
        Assert.True(second.HitButton.Enabled)

        For card = 1 To 4 ' Ten to King of Hearts
            dealer.Deck.DealCard()
        Next
        second.HitButton.PerformClick() ' Ace of Diamonds
        Assert.Equal("Soft 18", second.ScoreLabel.Text)
        second.HitButton.PerformClick()
        second.HitButton.PerformClick() ' Two, then Three: five cards, 13.
        Assert.Equal("Charlie", second.ScoreLabel.Text)
        Assert.False(second.HitButton.Enabled Or second.StandButton.Enabled)
        Assert.True(dealer.DealerHitButton.Enabled)

        dealer = NewTable()
        Deal(dealer, 3, drawn:=9) ' Ten and Ace of Diamonds make the first player's blackjack.
        Dim players = {dealer.PlayersForm(1), dealer.PlayersForm(2), dealer.PlayersForm(3)}
        Assert.Equal("Blackjack", players(0).ScoreLabel.Text)
        Assert.False(players(0).HitButton.Enabled)
        players(1).StandButton.PerformClick()
        Assert.False(players(1).HitButton.Enabled)
        Assert.True(players(2).StandButton.Enabled)
        Assert.False(dealer.DealerStandButton.Enabled)
        players(2).StandButton.PerformClick()
        Assert.True(dealer.DealerHitButton.Enabled And dealer.DealerStandButton.Enabled)
    End Sub

    <Fact>
    Public Sub DealerHitsAndStandsByHandOrAutomaticallyTo17()
        Dim dealer = NewTable()
        Deal(dealer, 1) ' The dealer has Two and Four of Hearts.
        Assert.False(dealer.DealerHitButton.Enabled)
        dealer.PlayersForm(1).StandButton.PerformClick()
        dealer.DealerHitButton.PerformClick() ' Five
        Assert.Equal("Hard 11", Click(dealer.DealerStandButton))

        dealer = NewTable()
        dealer.AutomaticCheckBox.Checked = True
        Deal(dealer, 1)
        Assert.Equal("Hard 17", Click(dealer.PlayersForm(1).StandButton)) ' Five, then Six
    End Sub

    <Fact>
    Public Sub HandsScoreByTotalAndCreditsCarryToTheNextDeal()
        Dim dealer = NewTable()
        Deal(dealer, 2) ' Ace and Four of Hearts against Two and Five; the dealer has Three and Six.
        For card = 1 To 3 ' Seven, Eight and Nine: the first player busts.
            dealer.PlayersForm(1).HitButton.PerformClick()
        Next
        dealer.PlayersForm(2).StandButton.PerformClick()
        dealer.DealerHitButton.PerformClick() ' Ten
        Assert.Equal("Hard 29", Click(dealer.DealerHitButton)) ' Jack: the dealer busts.
        Assert.Equal({"90", "110"}, {Credits(1), Credits(2)})

        dealer = NewTable()
        Deal(dealer, 2, drawn:=7) ' Eight and Jack, Nine and Queen; the dealer has Ten and King.
        dealer.PlayersForm(1).StandButton.PerformClick()
        dealer.PlayersForm(2).HitButton.PerformClick() ' Ace of Diamonds: 20 ties the dealer, a push.
        dealer.PlayersForm(2).StandButton.PerformClick()
        Assert.Equal("Hard 20", Click(dealer.DealerStandButton))
        Assert.Equal({"90", "100"}, {Credits(1), Credits(2)})
        Assert.False(dealer.PlayersForm(1).Visible Or dealer.PlayersForm(2).Visible)
        Assert.True(dealer.DealButton.Enabled And dealer.ShuffleButton.Enabled)

        dealer.DealButton.PerformClick()
        Assert.Equal("90", dealer.PlayersForm(1).TotalCreditsLabel.Text)
        Assert.Equal("100", dealer.PlayersForm(2).TotalCreditsLabel.Text)
    End Sub

    <Fact>
    Public Sub BlackjacksBeatOtherHandsAndPayOneAndAHalf()
        Dim dealer = NewTable()
        ' Nine and Queen, Ten and King; the dealer has Jack and Ace.
        Assert.Equal("Blackjack", Deal(dealer, 2, drawn:=8))
        Assert.Equal({"90", "90"}, {Credits(1), Credits(2)})

        dealer = NewTable()
        ' Queen of Hearts and Ace of Diamonds; the dealer has King and Two. A bet of 15 pays 22.
        Deal(dealer, 1, drawn:=11, bet:="15")
        Click(dealer.DealerStandButton)
        Assert.Equal("122", Credits(1))

        ' A deck of two runs, Ace to King then Ace, puts a second ace two cards after Queen and King.
        dealer = NewTable()
        DivisorInteger = 14
        NumberOfCardsInteger = 28
        dealer.Deck = New DeckOfCards
        Assert.Equal("Blackjack", Deal(dealer, 1, drawn:=11))
        Assert.Equal("100", Credits(1))
        Assert.False(dealer.DealerHitButton.Enabled Or dealer.DealerStandButton.Enabled)
    End Sub
End Class
