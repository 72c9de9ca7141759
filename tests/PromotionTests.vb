Public Class PromotionTests

    <Fact>
    Public Sub GlobcraftNeedsTotalOverPriceAfterFee()
        Ui.Run(
            Sub()
                Dim form = Forms.Globcraft
                form.Show()
                form.Item1Nr.Text = "1" : form.Item1Price.Text = "100"
                form.Item2Nr.Text = "2" : form.Item2Price.Text = "10"
                form.Item3Nr.Text = "0" : form.Item3Price.Text = "0"
                form.SilkNr.Text = "3" : form.SilkPrice.Text = "5"
                form.Tier5Price.Text = "2" : form.ThreadNr.Text = "1"
                form.RecX.Text = "10" : form.GlobPrice.Text = "50"
                form.Calculate.PerformClick()
                ' 100 + 20 + 15 + 15 * 2 + 48 = 213 a recipe, 2130 for ten.
                Assert.Equal("213", form.RecCost.Text)
                Assert.Equal("2130", form.TotCost.Text)
                Assert.Equal(2130 / (50 * 0.85), CDbl(form.Even.Text), 6)
            End Sub)
    End Sub

End Class
