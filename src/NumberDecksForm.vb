''' <summary>
''' Stores the chosen deck size (52 or 208 cards) and starting credit (100 or 1000) in values
''' declared outside this class, then hides the choices and shows CardTestForm. The same form then
''' offers an end button that closes it.
''' </summary>
Public Class NumberDecksForm

    Private Sub ContinueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueButton.Click
        If OneDeckRadioButton.Checked Then
            NumberOfCardsInteger = 52
            DivisorInteger = 13
        Else
            NumberOfCardsInteger = 208
            DivisorInteger = 52
        End If

        ' Fills six credit slots, indices 0 through 5, with the same amount, kept as text.
        For k As Integer = 0 To 5
            If OneHundredRadioButton.Checked Then
                Credits(k) = "100"
            Else
                Credits(k) = "1000"
            End If
        Next k
        ContinueButton.Visible = False
        GroupBox1.Visible = False
        GroupBox2.Visible = False
        EndGameButton.Visible = True
        Me.Text = "End Game"
        CardTestForm.Show()
    End Sub

    Private Sub EndGameButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndGameButton.Click
        Me.Close()
    End Sub
End Class
