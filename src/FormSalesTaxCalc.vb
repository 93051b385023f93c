''' <summary>
''' Takes an item's list price, adds sales tax at a fixed 8.75% rate, and shows price, tax and total
''' as currency; Load and Clear both reset the fields and hide the "go again" label, which either
''' branch of Calculate shows.
''' </summary>
Public Class FormSalesTaxCalc

    Private Sub FormSalesTaxCalc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxItemName.Clear()
        TextBoxItemListPrice.Clear()
        TextBoxTax.Clear()
        TextBoxTotal.Clear()
        TextBoxItemName.Focus()
        LabelWannaGoAgain.Visible = False
    End Sub

    Private Sub ButtonExit_Click(sender As Object, e As EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonCalculate_Click(sender As Object, e As EventArgs) Handles ButtonCalculate.Click
        If IsNumeric(TextBoxItemListPrice.Text) = True Then
            Dim salestaxrate As Double = 0.0875
            ' NumberStyles.Any lets the parse accept currency symbols and group separators in text
            ' that IsNumeric has passed.
            Dim itemListPrice As Double = Double.Parse(TextBoxItemListPrice.Text, Globalization.NumberStyles.Any)
            ' A price of 20 gives tax 1.75 and a total of 21.75.
            Dim itemTax As Double = itemListPrice * salestaxrate
            Dim itemTotal As Double = itemListPrice + itemTax
            ' The price box is rewritten in currency format.
            TextBoxItemListPrice.Text = itemListPrice.ToString("c")
            TextBoxTax.Text = itemTax.ToString("c")
            TextBoxTotal.Text = itemTotal.ToString("c")
            LabelWannaGoAgain.Visible = True
        ElseIf IsNumeric(TextBoxItemListPrice.Text) = False Then
            TextBoxItemListPrice.Text = "NUMBERS, PLEASE."
            TextBoxTax.Text = "ERROR"
            TextBoxTotal.Text = "ERROR"
            LabelWannaGoAgain.Visible = True
        End If
    End Sub

    Private Sub ButtonClear_Click(sender As Object, e As EventArgs) Handles ButtonClear.Click
        TextBoxItemName.Clear()
        TextBoxItemListPrice.Clear()
        TextBoxTax.Clear()
        TextBoxTotal.Clear()
        TextBoxItemName.Focus()
        LabelWannaGoAgain.Visible = False
    End Sub
End Class
