''' <summary>
''' Checks the store form's master-detail binding. Picking a store name in the combo fills that
''' store's detail boxes and narrows the sales grid to its sales.
''' </summary>
Public Class StoreSaleFormTests

    Private Shared Function SalesInGrid(ByVal form As StoreSaleForm_GoRound1) As String()
        ' Formats each grid row from its first, second and sixth cells.
        Return form.SalesDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) String.Format("{0} {1} {2}", row.Cells(0).Value, row.Cells(1).Value, row.Cells(5).Value)).ToArray()
    End Function

    <Fact>
    Public Sub PickingAStoreShowsItsDetailsAndOnlyItsSales()
        Using form As New StoreSaleForm_GoRound1
            form.Show()
            Assert.Equal({"Harbor Books", "Maple Leaf Reads", "Desert Page"}, form.Stor_nameComboBox.Items.Cast(Of Object)().Select(Function(item) form.Stor_nameComboBox.GetItemText(item)))
            ' Before any pick, the first store, 1001, is current, and all five of its sales show.
            Assert.Equal({"1001 HB-100 TT1001", "1001 HB-100 TT1002", "1001 HB-205 TT1003", "1001 HB-318 TT1001", "1001 HB-402 TT1002"}, SalesInGrid(form))

            form.Stor_nameComboBox.SelectedIndex = 1
            Assert.Equal({"1002", "400 Elm Avenue", "Burlington", "VT", "05401"}, {form.Stor_idTextBox.Text, form.Stor_addressTextBox.Text, form.CityTextBox.Text, form.StateTextBox.Text, form.ZipTextBox.Text})
            ' Store 1002 has one sale, and store 1003 at index 2 has none, so the grid empties.
            Assert.Equal({"1002 ML-7 TT1003"}, SalesInGrid(form))

            form.Stor_nameComboBox.SelectedIndex = 2
            Assert.Equal("1003", form.Stor_idTextBox.Text)
            Assert.Empty(SalesInGrid(form))
        End Using
    End Sub
End Class
