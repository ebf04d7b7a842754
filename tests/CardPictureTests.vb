''' <summary>
''' Deals one hand to one player, then checks that the first two card boxes on both windows hold
''' bitmaps and that a missing card yields no image.
''' </summary>
Public Class CardPictureTests

    <Fact>
    Public Sub DealtCardsShowPicturesFromTheResources()
        Dim dealer = NewTable()
        Deal(dealer, 1)
        Dim player = dealer.PlayersForm(1)
        For Each box In {dealer.PictureBox1, dealer.PictureBox2, player.PictureBox1, player.PictureBox2}
            Assert.IsType(Of Bitmap)(box.Image)
        Next

        Assert.Null(dealer.GetCardImage(Nothing))
        Assert.False(dealer.DealButton.Enabled)
    End Sub
End Class
