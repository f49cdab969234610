Namespace WindowsApplication1
Public Class Form1

    ''' <summary>
    ''' Used only by Button1_Click; the values persist between clicks but are overwritten by each
    ''' valid calculation.
    ''' </summary>
    Dim Bought As Double
    Dim Sold As Double
    Dim Profit As Double

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Or evaluates both checks, and empty or non-numeric text in either box shows the message
        ' and leaves the previous profit untouched.
        If IsNumeric(TextBoxBought.Text) = False Or IsNumeric(TextBoxSold.Text) = False Then
            MsgBox("Please enter valid numbers.", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        ' The String-to-Double conversion here is implicit and relies on the IsNumeric check above
        ' having passed.
        Bought = TextBoxBought.Text
        Sold = TextBoxSold.Text
        ' The 5% fee comes off the sale price: sold 100, bought 90 gives 5.
        Profit = Sold - (Sold * (5 / 100)) - Bought
        ' The Double is shown unrounded, so fractional results may display many decimal places.
        TextBoxProfit.Text = Profit
    End Sub


    Private Sub ButtonQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuit.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub LabelTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTitle.Click

    End Sub

    ''' <summary>
    ''' Fields for the reverse calculation, kept separate from the first calculator so the two never
    ''' share inputs.
    ''' </summary>
    Dim Bought2 As Double
    Dim ProfitWanted As Double
    Dim SellingPrice As Double
    Private Sub ButtonCalculate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalculate2.Click
        If IsNumeric(TextBoxBought2.Text) = False Or IsNumeric(TextBoxProfitWanted.Text) = False Then
            MsgBox("Please enter valid numbers.", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        Bought2 = TextBoxBought2.Text
        ProfitWanted = TextBoxProfitWanted.Text
        ' Solves sold - 5% fee - bought = profit for sold, giving 20*(profit+bought)/19. Bought
        ' 90, profit 5 gives 100.
        SellingPrice = (20 * ProfitWanted + 20 * Bought2) / 19
        ' Like the profit result, the selling price is written without rounding.
        TextBoxSellingPrice.Text = SellingPrice
    End Sub
End Class
End Namespace
