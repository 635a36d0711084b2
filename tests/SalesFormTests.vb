''' <summary>
''' Steps through the sales form with its binding navigator and compares a one-line summary of the
''' bound controls with the loaded sales. The buttons are clicked directly, and the position box
''' gets its key press through its protected handler. Other tests check that text typed in the title
''' combo leaves the titles table alone, and that add and delete act on the dataset rows. The last
''' test checks how the table adapter's Fill treats rows already in the table.
''' </summary>
Public Class SalesFormTests

    Private Shared Function SaleShown(ByVal form As SalesForm_GoRound2) As String
        ' Joins the 1-based position, the store and title as the combo boxes display them (names,
        ' not ids), and the date as yyyy-MM-dd, so one string comparison checks every bound
        ' control.
        Return String.Join(" | ", form.BindingNavigatorPositionItem.Text, form.Stor_idComboBox.Text, form.Ord_numTextBox.Text, form.Ord_dateDateTimePicker.Value.ToString("yyyy-MM-dd"), form.QtyTextBox.Text, form.PaytermsTextBox.Text, form.Title_idComboBox.Text)
    End Function

    <Fact>
    Public Sub TheNavigatorShowsEachSaleWithItsStoreAndTitleNames()
        Using form As New SalesForm_GoRound2
            form.Show()
            Assert.Equal("of 6", form.BindingNavigatorCountItem.Text)
            Assert.Equal("1 | Harbor Books | HB-100 | 2025-01-14 | 5 | Net 30 | Cooking with the Tides", SaleShown(form))
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal("2 | Harbor Books | HB-100 | 2025-01-14 | 3 | Net 30 | Gardens of Stone", SaleShown(form))
            form.BindingNavigatorMoveLastItem.PerformClick()
            Assert.Equal("6 | Maple Leaf Reads | ML-7 | 2025-04-30 | 15 | ON invoice | Practical Clockwork", SaleShown(form))
            form.BindingNavigatorMovePreviousItem.PerformClick()
            Assert.Equal("5 | Harbor Books | HB-402 | 2025-09-09 | 20 | Net 60 | Gardens of Stone", SaleShown(form))
            form.BindingNavigatorMoveFirstItem.PerformClick()
            Assert.Equal("1 | Harbor Books | HB-100 | 2025-01-14 | 5 | Net 30 | Cooking with the Tides", SaleShown(form))
        End Using
    End Sub

    <Fact>
    Public Sub TextTypedInTheTitleBoxRenamesNoTitle()
        Using form As New SalesForm_GoRound2
            form.Show()
            form.Title_idComboBox.Focus()
            form.Title_idComboBox.Text = "Not a title"
            ' Moving focus away lets the combo validate and push its text through the binding
            ' before the titles are read.
            form.QtyTextBox.Focus()
            Assert.Equal({"Cooking with the Tides", "Gardens of Stone", "Practical Clockwork"}, form.PubsDataSet.titles.Cast(Of pubsDataSet.titlesRow)().Select(Function(row) row.title))
        End Using
    End Sub

    <Fact>
    Public Sub EnterInThePositionBoxMovesToThatSale()
        Using form As New SalesForm_GoRound2
            form.Show()
            ' OnKeyDown is protected, so it is invoked by reflection to act as pressing Enter in
            ' the position box.
            Dim pressEnter = Sub() GetType(ToolStripTextBox).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.BindingNavigatorPositionItem, {New KeyEventArgs(Keys.Enter)})
            form.BindingNavigatorPositionItem.Text = "3"
            pressEnter()
            Assert.Equal("3 | Harbor Books | HB-205 | 2025-03-02 | 12 | Net 60 | Practical Clockwork", SaleShown(form))
            form.BindingNavigatorPositionItem.Text = "x"
            pressEnter()
            ' Text that is no number moves nowhere, and the third sale stays current.
            Assert.Equal("HB-205", form.Ord_numTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddNewAndDeleteWorkOnTheLoadedRows()
        Using form As New SalesForm_GoRound2
            form.Show()
            form.BindingNavigatorAddNewItem.PerformClick()
            Assert.Equal("of 7", form.BindingNavigatorCountItem.Text)
            Assert.Equal("7", form.BindingNavigatorPositionItem.Text)
            Assert.Equal("", form.Ord_numTextBox.Text)
            ' Deleting the just-added row discards it outright, so the count drops back to six and
            ' no deleted row is left. The second delete marks a loaded row Deleted, which makes it
            ' the one row that Select finds with DataViewRowState.Deleted.
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("of 6", form.BindingNavigatorCountItem.Text)
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("of 5", form.BindingNavigatorCountItem.Text)
            Assert.Equal(1, form.PubsDataSet.sales.Select("", "", DataViewRowState.Deleted).Length)
        End Using
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstOnlyWhenClearBeforeFillIsSet()
        Using form As New SalesForm_GoRound2
            form.Show()
            Dim sales = form.PubsDataSet.sales
            sales.AddsalesRow(form.PubsDataSet.stores(2), "LOCAL", #1/1/2025#, 1, "Net 30", form.PubsDataSet.titles(0))
            ' With ClearBeforeFill at its default, the table is emptied first, so the local row is
            ' lost and six remain. With it False, the loaded rows land on the six already there
            ' and the local row survives, giving seven.
            form.SalesTableAdapter.Fill(sales)
            Assert.Equal(6, sales.Count)

            sales.AddsalesRow(form.PubsDataSet.stores(2), "LOCAL", #1/1/2025#, 1, "Net 30", form.PubsDataSet.titles(0))
            form.SalesTableAdapter.ClearBeforeFill = False
            form.SalesTableAdapter.Fill(sales)
            Assert.Equal(7, sales.Count)
        End Using
    End Sub
End Class
