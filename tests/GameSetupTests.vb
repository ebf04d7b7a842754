''' <summary>
''' Checks that Continue sets the card count, divisor and every seat's credits and shows the dealer,
''' and that End Game disposes the setup window.
''' </summary>
Public Class GameSetupTests

    <Fact>
    Public Sub ContinueSetsDecksAndCreditsAndOpensTheDealer()
        Dim dealer = NewTable(fourDecks:=True, oneThousand:=True)
        Assert.Equal(208, NumberOfCardsInteger)
        Assert.Equal(52, DivisorInteger)
        Assert.All(Credits, Sub(seat) Assert.Equal("1000", seat))
        Assert.True(dealer.Visible)

        ' With both options cleared, Continue gives one deck and 100 credits, overwriting the
        ' shared globals left by the four-deck table.
        NewTable()
        Assert.Equal(52, NumberOfCardsInteger)
        Assert.Equal(13, DivisorInteger)
        Assert.All(Credits, Sub(seat) Assert.Equal("100", seat))

        Dim setup = CardDealer.My.MyProject.Forms.NumberDecksForm
        setup.EndGameButton.PerformClick()
        Assert.True(setup.IsDisposed)
    End Sub
End Class
