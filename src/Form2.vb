Public Class Form2

    Dim crd As Card
    Dim HandImages(5) As PictureBox
    Public HitNumberInteger As Integer = 1
    Public HandTotal1Integer, AceCounterInteger As Integer

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Populate array of picture box references.
        HandImages(1) = PictureBox1
        HandImages(2) = PictureBox2
        HandImages(3) = PictureBox3
        HandImages(4) = PictureBox4
        HandImages(5) = PictureBox5
    End Sub

    Private Sub HitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HitButton.Click
        ' this processes the HIT button on the player's form

        ' deal a card from the shared deck on the main form
        crd = CardTestForm.Deck.DealCard()
        ' When the deck has run out, it is shuffled again and the hand goes on.
        If crd Is Nothing Then CardTestForm.Deck.Shuffle() : crd = CardTestForm.Deck.DealCard()

        ' get and display image of card
        HandImages(HitNumberInteger).Image = CardTestForm.GetCardImage(crd)

        ' If the card is an ace, add one to the running total of aces in the player's hand
        If Integer.Parse(crd.ToString.Substring(1, 2)) = 11 Then
            ' Aces are first counted as 11. The counter tracks aces still worth 11, so it drives
            ' both the downgrade below and the "Soft" label.
            AceCounterInteger = AceCounterInteger + 1
        End If

        ' HitNumberInteger indexes the next picture box. It starts at 1 because HandImages(0) is
        ' never filled, so after the nth card it equals n + 1.
        HitNumberInteger = HitNumberInteger + 1
        ' add new card value to existing player total
        HandTotal1Integer = HandTotal1Integer + Integer.Parse(crd.ToString.Substring(1, 2))
        ' If Total is greater than 21 but hand includes an ace then subtract 10 from player total
        If HandTotal1Integer > 21 And AceCounterInteger > 0 Then
            ' One downgrade per card is enough, because one card adds at most 11. For example, ace
            ' + 6 is soft 17, and a 9 then gives 26 - 10 = hard 16 with the counter back at 0.
            HandTotal1Integer = HandTotal1Integer - 10
            AceCounterInteger = AceCounterInteger - 1
        End If

        ' display player options
        HitStandButtonIlluminate()

        ' Output Hand Total to screen using BlackJack, Hard, or Soft logic
        ' Check for possible Blackjack (21 points with the first two cards)
        If HandTotal1Integer = 21 And HitNumberInteger = 3 Then    'HitNumber = 3 after the 2nd card
            ' The value 3 means exactly two cards have been dealt, so a 21 reached later is not a
            ' blackjack.
            ScoreLabel.Text = "Blackjack"
            CardTestForm.NumberPlayerBlackjacksInteger = CardTestForm.NumberPlayerBlackjacksInteger + 1
            CardTestForm.Enable()
        ElseIf AceCounterInteger > 0 Then
            ScoreLabel.Text = "Soft " & HandTotal1Integer.ToString
        Else
            ScoreLabel.Text = "Hard " & HandTotal1Integer.ToString
        End If
        If ScoreLabel.Text = "Blackjack" And Me.Focus Then
            CardTestForm.Enable()
        End If

        ' Check for possible Charlie (five cards and < 22)
        If HitNumberInteger = 6 And HandTotal1Integer < 22 Then
            ' The value 6 means five cards have been dealt without passing 21.
            ScoreLabel.Text = "Charlie"
            HitButton.Enabled = False
            StandButton.Enabled = False
            CardTestForm.Enable()
            Exit Sub
        End If

        ' If Total = 21 then force a stand
        If HandTotal1Integer = 21 And HitNumberInteger > 3 Then
            ' The check HitNumberInteger > 3 leaves a two-card 21 to the blackjack branch above.
            HitButton.Enabled = False
            StandButton.Enabled = False
            CardTestForm.Enable()
        End If

        ' if player > 21 then -- BUST
        If HandTotal1Integer > 21 Then
            HitButton.Enabled = False
            StandButton.Enabled = False
            CardTestForm.Enable()
            Exit Sub
        End If


    End Sub

    Public Sub HitStandButtonIlluminate()
        ' color the Hit and Stand buttons to indicate one of these options may be appropriate

        If AceCounterInteger > 0 Then    ' soft totals
            If CardTestForm.DealerCard2Value < 9 Or CardTestForm.DealerCard2Value > 10 Then
                If HandTotal1Integer >= 18 Then
                    HitButton.BackColor = Color.LightSalmon
                    StandButton.BackColor = Color.LightGreen
                Else
                    HitButton.BackColor = Color.LightGreen
                    StandButton.BackColor = Color.LightSalmon
                End If
            End If
            If CardTestForm.DealerCard2Value = 9 Or CardTestForm.DealerCard2Value = 10 Then
                If HandTotal1Integer >= 19 Then
                    HitButton.BackColor = Color.LightSalmon
                    StandButton.BackColor = Color.LightGreen
                Else
                    HitButton.BackColor = Color.LightGreen
                    StandButton.BackColor = Color.LightSalmon
                End If
            End If
        Else   ' hard totals
            ' For hard totals, stand on 13 or more against a dealer card under 4, 12 or more
            ' against 4 to 6, and 17 or more against 7 and up.
            If CardTestForm.DealerCard2Value < 4 Then
                If HandTotal1Integer >= 13 Then
                    HitButton.BackColor = Color.LightSalmon
                    StandButton.BackColor = Color.LightGreen
                Else
                    HitButton.BackColor = Color.LightGreen
                    StandButton.BackColor = Color.LightSalmon
                End If
            End If
            If CardTestForm.DealerCard2Value = 4 Or CardTestForm.DealerCard2Value = 5 Or CardTestForm.DealerCard2Value = 6 Then
                If HandTotal1Integer >= 12 Then
                    HitButton.BackColor = Color.LightSalmon
                    StandButton.BackColor = Color.LightGreen
                Else
                    HitButton.BackColor = Color.LightGreen
                    StandButton.BackColor = Color.LightSalmon
                End If
            End If
            If CardTestForm.DealerCard2Value > 6 Then
                If HandTotal1Integer >= 17 Then
                    HitButton.BackColor = Color.LightSalmon
                    StandButton.BackColor = Color.LightGreen
                Else
                    HitButton.BackColor = Color.LightGreen
                    StandButton.BackColor = Color.LightSalmon
                End If
            End If
        End If
    End Sub

    ' if player hits STAND then disable 
    Private Sub StandButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandButton.Click
        HitButton.Enabled = False
        StandButton.Enabled = False
        CardTestForm.Enable()
    End Sub

    Private Sub PlaceBetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlaceBetButton.Click
        ' place bet
        ' Scoring adds or takes the bet as a whole number, so any other bet is not taken.
        If Not Integer.TryParse(BetTextBox.Text, Nothing) Then Exit Sub
        PlaceBetButton.Enabled = False
        BetTextBox.Enabled = False
        ' After bet is placed run through players playing their hands

        If CardTestForm.frm = CardTestForm.NumberOfPlayersInteger Then     ' frm is the counter as the code runs through playing each hand
            ' Only the last player's bet starts the deal. Earlier bets just hand control back to
            ' the main form.
            For frm = 1 To CardTestForm.NumberOfPlayersInteger
                ' PerformClick does nothing on a disabled button, so each Hit button is enabled
                ' before it is clicked.
                CardTestForm.PlayersForm(frm).HitButton.Enabled = True   ' need to deal first card to each player
                CardTestForm.PlayersForm(frm).HitButton.PerformClick()
            Next
            CardTestForm.DealerHitButton.Enabled = True    'Dealer does not have Stand option so only Hit enabled
            CardTestForm.DealerHitButton.PerformClick()    'Hits dealer showing card

            For frm = 1 To CardTestForm.NumberOfPlayersInteger
                ' Cards go out in table order: each player once, then the dealer's showing card,
                ' then each player again, then the dealer.
                CardTestForm.PlayersForm(frm).HitButton.PerformClick()     'Loops to deal second card to each player
                CardTestForm.PlayersForm(frm).HitButton.Enabled = False
            Next frm

            CardTestForm.DealerHitButton.PerformClick()
            CardTestForm.DealerHitButton.Enabled = False
            CardTestForm.DealerStandButton.Enabled = False



            ' Display dealer card value on each player's form
            For frm = 1 To CardTestForm.NumberOfPlayersInteger
                ' The labels are filled only after the deal, so each form shows DealerCard2Value
                ' as it stands at that point.
                CardTestForm.PlayersForm(frm).DealerShowsLabel.Text = "Dealer " & CardTestForm.DealerCard2Value.ToString
            Next

            ' reset counter for play start loop
            CardTestForm.frm = 0

            ' A dealer blackjack has already scored the hand and turned Deal back on.
            If CardTestForm.DealButton.Enabled = False Then CardTestForm.Enable()

        Else
            CardTestForm.Enable()
        End If

    End Sub
End Class
