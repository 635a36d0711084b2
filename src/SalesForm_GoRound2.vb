Public Class SalesForm_GoRound2

    Private Sub SalesForm_GoRound2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lookup lists load first so combos can match each sale's ids.
        Me.TitlesTableAdapter.Fill(Me.PubsDataSet.titles)
        Me.StoresTableAdapter.Fill(Me.PubsDataSet.stores)
        Me.SalesTableAdapter.Fill(Me.PubsDataSet.sales)

    End Sub

    ' Mono's navigator adds a sale without moving to it; move there, as it does on Windows.
    Private Sub SalesBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles SalesBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.SalesBindingSource.Position = e.NewIndex
        End If
    End Sub

    ' Mono's navigator ignores a typed position; Enter moves there, as it does on Windows.
    Private Sub BindingNavigatorPositionItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        Dim position As Integer
        If e.KeyCode = Keys.Enter AndAlso Integer.TryParse(Me.BindingNavigatorPositionItem.Text, position) Then
            Me.SalesBindingSource.Position = position - 1
        End If
    End Sub

End Class
