Namespace WindowsApplication1
Public Class Form1

    Dim Num1 As Double
    Dim Num2 As Double
    Dim Answer As Double

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If IsNumeric(TextBoxBought.Text) = False Or IsNumeric(TextBoxSold.Text) = False Then
            MsgBox("Please enter valid numbers.", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        Num1 = TextBoxBought.Text
        Num2 = TextBoxSold.Text
        ' The 5% fee comes off the sale price: sold 100, bought 90 gives 5.
        Answer = Num2 - (Num2 * (5 / 100)) - Num1
        TextBoxProfit.Text = Answer
    End Sub


    Private Sub ButtonQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonQuit.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub LabelTitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelTitle.Click

    End Sub

    Dim Num3 As Double
    Dim Num4 As Double
    Dim Answer2 As Double
    Private Sub ButtonCalculate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCalculate2.Click
        If IsNumeric(TextBoxBought2.Text) = False Or IsNumeric(TextBoxProfitWanted.Text) = False Then
            MsgBox("Please enter valid numbers.", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        Num3 = TextBoxBought2.Text
        Num4 = TextBoxProfitWanted.Text
        ' Solves sold - 5% fee - bought = profit for sold, giving 20*(profit+bought)/19. Bought
        ' 90, profit 5 gives 100.
        Answer2 = (20 * Num4 + 20 * Num3) / 19
        TextBoxSellingPrice.Text = Answer2
    End Sub
End Class
End Namespace
