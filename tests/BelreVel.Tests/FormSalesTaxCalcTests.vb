' The jobs of FormSalesTaxCalc, driven through its own buttons on a shown form.
Public Class FormSalesTaxCalcTests

    Public Sub New()
        ' Fixing the culture to en-US makes currency formatting produce "$20.00" and makes price
        ' parsing predictable, so the expected strings below hold on any machine.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
    End Sub

    ''' <summary>
    ''' Gives the four boxes in a fixed order (name, list price, tax, total), so one assertion
    ''' checks all of them at once.
    ''' </summary>
    Private Shared Function Boxes(form As FormSalesTaxCalc) As String()
        Return {form.TextBoxItemName.Text, form.TextBoxItemListPrice.Text, form.TextBoxTax.Text, form.TextBoxTotal.Text}
    End Function

    <Fact>
    Public Sub OpensCleared()
        Using form As New FormSalesTaxCalc()
            ' The form must be shown, because PerformClick only raises Click on a button that can
            ' be selected.
            form.Show()
            Assert.Equal({"", "", "", ""}, Boxes(form))
            Assert.False(form.LabelWannaGoAgain.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DisplayCostShowsTaxAndTotal_AndAgainOnItsOwnCurrencyText()
        Using form As New FormSalesTaxCalc()
            form.Show()
            form.TextBoxItemListPrice.Text = "20"
            ' On the second pass the price box already holds "$20.00", so this checks that the
            ' form's own currency text parses back to the same result: 20 plus 1.75 tax gives
            ' 21.75.
            For Each click In {1, 2}
                form.ButtonCalculate.PerformClick()
                Assert.Equal({"", "$20.00", "$1.75", "$21.75"}, Boxes(form))
                Assert.True(form.LabelWannaGoAgain.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DisplayCostOnAPriceThatIsNotANumberShowsError()
        Using form As New FormSalesTaxCalc()
            form.Show()
            ' Both letters and empty text count as not a number.
            For Each price In {"abc", ""}
                form.TextBoxItemListPrice.Text = price
                form.ButtonCalculate.PerformClick()
                Assert.Equal({"", "NUMBERS, PLEASE.", "ERROR", "ERROR"}, Boxes(form))
                Assert.True(form.LabelWannaGoAgain.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClearIsTheCancelButtonAndResets()
        Using form As New FormSalesTaxCalc()
            form.Show()
            form.TextBoxItemName.Text = "Widget"
            form.TextBoxItemListPrice.Text = "20"
            form.ButtonCalculate.PerformClick()
            ' Being the CancelButton means the Esc key also triggers the reset.
            Assert.Same(form.ButtonClear, form.CancelButton)
            form.ButtonClear.PerformClick()
            Assert.Equal({"", "", "", ""}, Boxes(form))
            Assert.False(form.LabelWannaGoAgain.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheForm()
        Dim form As New FormSalesTaxCalc()
        form.Show()
        form.ButtonExit.PerformClick()
        ' Closing a form opened with Show disposes it, which is why this test needs no Using
        ' block.
        Assert.True(form.IsDisposed)
    End Sub
End Class
