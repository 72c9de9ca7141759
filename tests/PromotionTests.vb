''' <summary>
''' Checks the promotion and crafting calculators, each by filling its boxes, pressing Calculate and
''' comparing the totals with worked numbers. Several expected results take a 15% fee off a sell
''' price, as the 0.85 factors show. Each calculator must answer a box that is empty or holds text
''' with the same message instead of failing. The fine, common and core tests also press the help
''' menu item and check that its help form opens.
''' </summary>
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
                ' Even is the number of globs to sell at 50, less 15%, that covers the cost: 2130
                ' / 42.5, about 50.12.
                Assert.Equal(2130 / (50 * 0.85), CDbl(form.Even.Text), 6)
                form.GlobPrice.Text = "fifty"
                Assert.Equal({"Every box must hold a number"}, Ui.Click(form.Calculate))
            End Sub)
    End Sub

    <Fact>
    Public Sub FinePromotionNeedsCostOverTier6AfterFee()
        Ui.Run(
            Sub()
                Dim form = Forms.FineMatPromoFRM
                form.Show()
                form.Tier5Mat.Text = "1" : form.Tier6Mat.Text = "10" : form.Crystalline.Text = "2"
                form.Calculate.PerformClick()
                Assert.Equal("70", form.TotCost.Text)
                ' 8.5 is the Tier6 price of 10 after the 15% fee, so 70 / 8.5 is about 8.24.
                Assert.Equal(70 / 8.5, CDbl(form.Needed.Text), 6)
                ' An empty box counts as not a number.
                form.Tier6Mat.Text = ""
                Assert.Equal({"Every box must hold a number"}, Ui.Click(form.Calculate))
                form.HowDoesIWorkToolStripMenuItem.PerformClick()
                Assert.True(Forms.HowToFineMatPromo.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub CommonPromotionTakes250LowerMats()
        Ui.Run(
            Sub()
                Dim form = Forms.CommonMatPromo
                form.Show()
                form.LowMat.Text = "1" : form.HighMat.Text = "10" : form.HighDust.Text = "2"
                form.Calculate.PerformClick()
                Assert.Equal("270", form.TotCost.Text)
                ' 270 / 8.5 is about 31.76, where 8.5 equals the HighMat price of 10 times 0.85.
                Assert.Equal(270 / 8.5, CDbl(form.Needed.Text), 6)
                form.HighDust.Text = "2g"
                Assert.Equal({"Every box must hold a number"}, Ui.Click(form.Calculate))
                form.HowDoesItWorkToolStripMenuItem.PerformClick()
                Assert.True(Forms.HowToCommonMatPromo.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub CorePromotionEarnsLodestoneAfterFeeLessCost()
        Ui.Run(
            Sub()
                Dim form = Forms.CorePromo
                form.Show()
                form.CorePrice.Text = "100" : form.CrystallineDustPrice.Text = "300" : form.LodestonePrice.Text = "5000"
                form.Calculate.PerformClick()
                Assert.Equal("3060", form.TotCost.Text)
                ' The lodestone's 5000 less 15% is 4250, and 4250 - 3060 leaves 1190.
                Assert.Equal("1190", form.Earnings.Text)
                form.CorePrice.Text = ""
                Assert.Equal({"Every box must hold a number"}, Ui.Click(form.Calculate))
                form.HowDoesItWorkToolStripMenuItem.PerformClick()
                Assert.True(Forms.HowToCorePromo.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub TrinketPresetSetsOreCountForTheCost()
        Ui.Run(
            Sub()
                Dim form = Forms.Trinketcraft
                form.Show()
                form.ChooseOreNr.Text = "Craft Ring using ore (30)"
                ' The preset chosen in the list fills in its ore count, here 30.
                form.Button1.PerformClick()
                Assert.Equal("30", form.OreNr.Text)
                form.OrbPrice.Text = "10" : form.GlobPrice.Text = "20" : form.OrePrice.Text = "2" : form.ItemSellValue.Text = "1000"
                form.Calculate.PerformClick()
                Assert.Equal("210", form.TotCost.Text)
                ' The item's 1000 less 15% is 850, and 850 - 210 = 640.
                Assert.Equal("640", form.Profit.Text)
                form.OreNr.Text = ""
                Assert.Equal({"Every box must hold a number"}, Ui.Click(form.Calculate))
            End Sub)
    End Sub

    <Fact>
    Public Sub OrbProfitIsTier6AfterFeeLessCost()
        Ui.Run(
            Sub()
                Dim form = Forms.OrbTransmogrifying
                form.Show()
                form.Tier5JewelPrice.Text = "10" : form.IncDustPrice.Text = "3" : form.Tier6JewelPrice.Text = "100"
                form.Calculate.PerformClick()
                Assert.Equal("35", form.TotCost.Text)
                ' The Tier6 jewel's 100 less 15% is 85, and 85 - 35 = 50.
                Assert.Equal("50", form.Profit.Text)
                form.IncDustPrice.Text = "3 silver"
                Assert.Equal({"Every box must hold a number"}, Ui.Click(form.Calculate))
            End Sub)
    End Sub

End Class
