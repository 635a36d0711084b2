Public Class StoreSaleForm_GoRound1

    Private Sub StoreSaleForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Grid shows only sales rows related to the selected store.
        Me.SalesTableAdapter.Fill(Me.PubsDataSet.sales)
        Me.StoresTableAdapter.Fill(Me.PubsDataSet.stores)
        ' Bound once the stores are in: Mono's grid maps its columns to the list it gets first.
        Me.SalesDataGridView.DataSource = Me.SalesBindingSource

    End Sub
End Class
