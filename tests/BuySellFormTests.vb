''' <summary>
''' Drives the two calculators on WindowsApplication1.Form1 through their text boxes and buttons.
''' The expected numbers imply a fixed fee of 5: bought 90 and sold 100 give a profit of 100 − 90 −
''' 5 = 5, and bought 85.5 with 9.5 wanted gives a selling price of 85.5 + 9.5 + 5 = 100. Input that
''' is not a number opens the "Please enter valid numbers." dialog, whose text TextOfDialogAfter
''' reads back.
''' </summary>
Public Class BuySellFormTests

    <Fact>
    Public Sub CalculateGivesProfitAfterTheFee()
        Using myfrm As New WindowsApplication1.Form1
            myfrm.Show()
            myfrm.TextBoxBought.Text = "90"
            myfrm.TextBoxSold.Text = "100"
            myfrm.Button1.PerformClick()
            Assert.Equal("5", myfrm.TextBoxProfit.Text)
            myfrm.TextBoxBought.Text = "90.25"
            myfrm.Button1.PerformClick()
            Assert.Equal("4.75", myfrm.TextBoxProfit.Text)
            myfrm.TextBoxSold.Text = ""
            Assert.Equal("Please enter valid numbers.", TextOfDialogAfter(AddressOf myfrm.Button1.PerformClick))
            ' The failed click leaves the earlier result in the box instead of clearing it.
            Assert.Equal("4.75", myfrm.TextBoxProfit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SecondCalculateGivesSellingPriceForWantedProfit()
        Using myfrm As New WindowsApplication1.Form1
            myfrm.Show()
            myfrm.TextBoxBought2.Text = "90"
            myfrm.TextBoxProfitWanted.Text = "5"
            myfrm.ButtonCalculate2.PerformClick()
            Assert.Equal("100", myfrm.TextBoxSellingPrice.Text)
            myfrm.TextBoxBought2.Text = "85.5"
            myfrm.TextBoxProfitWanted.Text = "9.5"
            myfrm.ButtonCalculate2.PerformClick()
            Assert.Equal("100", myfrm.TextBoxSellingPrice.Text)
            myfrm.TextBoxProfitWanted.Text = "five"
            Assert.Equal("Please enter valid numbers.", TextOfDialogAfter(AddressOf myfrm.ButtonCalculate2.PerformClick))
        End Using
    End Sub

End Class
