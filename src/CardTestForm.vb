Public Class CardTestForm
    Public Deck As New DeckOfCards
    Dim CardImage(7) As PictureBox
    Dim numb As Byte
    Dim crd As Card
    Dim HandTotal1Integer As Integer
    Dim AceCounterInteger As Integer
    Public frm As Integer
    Public NumberOfPlayersInteger As Integer
    Public EnableUsageCounterInteger As Integer
    Public NumberPlayerBlackjacksInteger As Integer
    Dim HitNumberInteger As Integer = 1
    ''' <summary>
    ''' Players use indexes 1-4, and index 0 is unused.
    ''' </summary>
    Public PlayersForm(5) As Form2
    Public Property DealerCard2Value As Integer

    Private Sub CardTestForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(0, 167)
        CardImage(1) = PictureBox1
        CardImage(2) = PictureBox2
        CardImage(3) = PictureBox3
        CardImage(4) = PictureBox4
        CardImage(5) = PictureBox5
        CardImage(6) = PictureBox6
        CardImage(7) = PictureBox7

    End Sub
    Public Sub Enable()
        EnableUsageCounterInteger = (EnableUsageCounterInteger + 1) 'usage counter
        frm = (frm + 1)  'enables each players form

        If frm > NumberOfPlayersInteger Then
            Me.Focus()
            DealerHitButton.Enabled = True
            DealerStandButton.Enabled = True

            'following will hit dealer  to 17 automatically if players and 
            'dealer stand has been clicked. This is for checkbox automatic

            If AutomaticCheckBox.Checked = True And EnableUsageCounterInteger > (NumberOfPlayersInteger + NumberOfPlayersInteger + NumberPlayerBlackjacksInteger) Then
                HitTo17()
            End If

        ElseIf PlayersForm(frm).ScoreLabel.Text = "Blackjack" Then
            Enable()
        Else
            PlayersForm(frm).Enabled = True
            PlayersForm(frm).Focus()

            ' The Hit and Stand buttons are turned on only on the later pass, not the first one
            ' after the deal.
            If EnableUsageCounterInteger > NumberOfPlayersInteger Then
                PlayersForm(frm).HitButton.Enabled = True
                PlayersForm(frm).StandButton.Enabled = True
                PlayersForm(frm).HitStandButtonIlluminate()
            End If
        End If
    End Sub

    Private Sub ShuffleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShuffleButton.Click
        ' Initialize the deck and enable the Deal button.
        Deck.Shuffle()
        DealButton.Enabled = True
    End Sub
    Private Sub Deal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealButton.Click

        ShuffleButton.Enabled = False
        frm = 0  'used in enable sub to enable forms one at a time
        EnableUsageCounterInteger = 0 'used in enable sub

        If OnePlayerRadioButton.Checked = True Then
            NumberOfPlayersInteger = 1
        ElseIf TwoPlayersRadioButton.Checked = True Then
            NumberOfPlayersInteger = 2
        ElseIf ThreePlayersRadioButton.Checked = True Then
            NumberOfPlayersInteger = 3
        Else : NumberOfPlayersInteger = 4
        End If

        Dim pt As Point

        pt.X = 626
        For i = 1 To NumberOfPlayersInteger
            PlayersForm(i) = New Form2()
        Next

        For i = 1 To NumberOfPlayersInteger

            ' pt.Y starts at 0, so player i is placed at y = 167 * i. For example, player 4 is at
            ' (626, 668).
            pt.Y = (pt.Y + 167)
            PlayersForm(i).Location = pt
            PlayersForm(i).Tag = i
            PlayersForm(i).Text = "Player " + i.ToString
            PlayersForm(i).Enabled = False
            PlayersForm(i).TotalCreditsLabel.Text = Credits(i)
            PlayersForm(i).Show()
        Next
        Enable()

        DealButton.Enabled = False
    End Sub
  
    Public Function GetCardImage(ByVal card As Card) As Image
        If card IsNot Nothing Then
            ' The resource name is the card text with its spaces removed.
            GetCardImage = My.Resources.ResourceManager.GetObject(card.ToString.Replace(" ", ""))
        Else

            DealButton.Enabled = False
            Return Nothing
        End If
    End Function

    Private Sub numCards_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Set number of cards to display (from 1 to 6).
        Dim btn As RadioButton = CType(sender, RadioButton)
        numb = CType(btn.Tag, Byte)

    End Sub

    Public Sub DealerHitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealerHitButton.Click

        crd = Deck.DealCard()
        ' When the deck has run out, it is shuffled again and the hand goes on.
        If crd Is Nothing Then Deck.Shuffle() : crd = Deck.DealCard()
        CardImage(HitNumberInteger).Image = GetCardImage(crd) ' present  card in pict box
        HitNumberInteger = (HitNumberInteger + 1)

        ' find card value and add to hand total
        If Int32.Parse(crd.ToString.Substring(1, 2)) = 11 Then
            AceCounterInteger = (AceCounterInteger + 1)  ' count aces for soft hand
        End If
        HandTotal1Integer = (HandTotal1Integer + Int32.Parse(crd.ToString.Substring(1, 2)))  ' hit + existing total

        ' HitNumberInteger is 3 just after the second card, so this stores the second card's
        ' value.
        If HitNumberInteger = 3 Then 'shows when dealer stand is clicked
            DealerCard2Value = (Int32.Parse(crd.ToString.Substring(1, 2)))
        End If

        ' At most one ace is dropped from 11 to 1 per hit. For example, ace + 9 = 20, then a hit
        ' of 5 gives 25, which becomes 15 and shows as "Hard 15".
        If HandTotal1Integer > 21 And AceCounterInteger > 0 Then 'soft hand
            HandTotal1Integer = (HandTotal1Integer - 10)  'soft hands care for over 21. 
            AceCounterInteger = (AceCounterInteger - 1)  ' decrements number of aces.
        End If

        ' This is blackjack only when the total is 21 after exactly two cards.
        If HandTotal1Integer = 21 And HitNumberInteger = 3 Then   'blackjack
            ScoreLabel.Text = "Blackjack"
        ElseIf AceCounterInteger > 0 Then         'soft hand total
            ScoreLabel.Text = "Soft " & HandTotal1Integer.ToString
        Else : ScoreLabel.Text = "Hard " & HandTotal1Integer.ToString  'hard hand total
        End If

        ' There are only seven card slots, CardImage(1..7), so the hand is forced to stand after
        ' the seventh card.
        If HitNumberInteger = 8 Then  'max hits = 7
            DealerHitButton.Enabled = False
            DealerStandButton.Enabled = False
            DealerStandButton_Click(sender, e)
        End If

        ' The stand handler calls Reset, which zeroes the total and hit count, so the later checks
        ' in this sub do not score the hand a second time.
        If HandTotal1Integer = 21 Then
            DealerHitButton.Enabled = False
            DealerStandButton.Enabled = False
            DealerStandButton_Click(sender, e)
        End If

        If HandTotal1Integer > 21 Then
            DealerHitButton.Enabled = False
            DealerStandButton.Enabled = False
            DealerStandButton_Click(sender, e)
        End If
    End Sub

    Private Sub DealerStandButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DealerStandButton.Click 'dealer

        Score()
        Reset()
    End Sub

    Private Sub HitTo17()
        ' A hit that ends the hand goes through Reset and sets the total to 0. The "> 0" test then
        ' stops the loop instead of hitting a new hand. A soft 17 stands.
        While HandTotal1Integer < 17 And HandTotal1Integer > 0
            DealerHitButton.PerformClick()
        End While
        DealerStandButton.PerformClick()

    End Sub


    Private Sub Score()

        'this will loop through players' forms to score each form and set labels.

        For i As Integer = 1 To NumberOfPlayersInteger
            Try  ' using try to catch exception when accessing blackjack in player() here there is no
                ' blackjack option so i can do substring. I would use 'pictureboxes' from player module
                ' was going to code cards to check for blackjack but blackjack doesn't go only to 21.
                If Int32.Parse(PlayersForm(i).ScoreLabel.Text.Substring(5)) > 21 Then
                    ' A busted player is checked first, so they lose even if the dealer also
                    ' busts.
                    PlayersForm(i).TotalCreditsLabel.Text = (Int32.Parse(PlayersForm(i).TotalCreditsLabel.Text) - Int32.Parse(PlayersForm(i).BetTextBox.Text)).ToString

                    ' Each deal creates new player forms, so credits carry over to the next hand
                    ' only through Credits(i).
                    Credits(i) = PlayersForm(i).TotalCreditsLabel.Text

                ElseIf ScoreLabel.Text = "Blackjack" Then
                    PlayersForm(i).TotalCreditsLabel.Text = (Int32.Parse(PlayersForm(i).TotalCreditsLabel.Text) - Int32.Parse(PlayersForm(i).BetTextBox.Text)).ToString

                    Credits(i) = PlayersForm(i).TotalCreditsLabel.Text
                ElseIf Int32.Parse(ScoreLabel.Text.Substring(5)) > 21 Then
                    PlayersForm(i).TotalCreditsLabel.Text = (Int32.Parse(PlayersForm(i).TotalCreditsLabel.Text) + Int32.Parse(PlayersForm(i).BetTextBox.Text)).ToString

                    Credits(i) = PlayersForm(i).TotalCreditsLabel.Text
                ElseIf Int32.Parse(ScoreLabel.Text.Substring(5)) > Int32.Parse(PlayersForm(i).ScoreLabel.Text.Substring(5)) Then
                    PlayersForm(i).TotalCreditsLabel.Text = (Int32.Parse(PlayersForm(i).TotalCreditsLabel.Text) - Int32.Parse(PlayersForm(i).BetTextBox.Text)).ToString

                    Credits(i) = PlayersForm(i).TotalCreditsLabel.Text

                ElseIf Int32.Parse(ScoreLabel.Text.Substring(5)) < Int32.Parse(PlayersForm(i).ScoreLabel.Text.Substring(5)) Then
                    PlayersForm(i).TotalCreditsLabel.Text = (Int32.Parse(PlayersForm(i).TotalCreditsLabel.Text) + Int32.Parse(PlayersForm(i).BetTextBox.Text)).ToString

                    Credits(i) = PlayersForm(i).TotalCreditsLabel.Text

                End If
            Catch er As Exception

                If PlayersForm(i).ScoreLabel.Text = "Blackjack" Then
                    If ScoreLabel.Text <> "Blackjack" Then
                        ' A player blackjack against any other dealer hand pays 1.5 times the bet,
                        ' so a bet of 10 adds 15; a half credit is dropped, so 15 adds 22. When both
                        ' hands are blackjack, credits are left unchanged.
                        PlayersForm(i).TotalCreditsLabel.Text = (Int32.Parse(PlayersForm(i).TotalCreditsLabel.Text) + Int(1.5 * Int32.Parse(PlayersForm(i).BetTextBox.Text))).ToString
                        Credits(i) = PlayersForm(i).TotalCreditsLabel.Text
                    End If
                Else
                    PlayersForm(i).TotalCreditsLabel.Text = (Int32.Parse(PlayersForm(i).TotalCreditsLabel.Text) + Int32.Parse(PlayersForm(i).BetTextBox.Text)).ToString
                    Credits(i) = PlayersForm(i).TotalCreditsLabel.Text
                End If

            End Try

        Next

        DealerHitButton.Enabled = False
        DealerStandButton.Enabled = False

        MessageBox.Show("Click OK for next hand", "Hand Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Reset()
        DealButton.Enabled = True
        DealerHitButton.Enabled = False
        DealerStandButton.Enabled = False
        ScoreLabel.Text = ""
        HandTotal1Integer = 0 'reset dealer form
        HitNumberInteger = 1 'reset dealer form
        AceCounterInteger = 0 'reset dealer form
        frm = 0  'used in enable sub to enable forms one at a time
        EnableUsageCounterInteger = 0 'used in enable sub and elsewhere
        NumberPlayerBlackjacksInteger = 0
        ShuffleButton.Enabled = True

        For i = 1 To NumberOfPlayersInteger
            With PlayersForm(i)
                ' The forms are closed, and new ones are created on the next deal.
                .Close()
                .HandTotal1Integer = 0
                .HitNumberInteger = 1
                .AceCounterInteger = 0
            End With
        Next
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
        PictureBox3.Image = Nothing
        PictureBox4.Image = Nothing
        PictureBox5.Image = Nothing
        PictureBox6.Image = Nothing
        PictureBox7.Image = Nothing

    End Sub

End Class
