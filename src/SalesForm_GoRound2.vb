Public Class SalesForm_GoRound2

    Private Sub SalesForm_GoRound2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lookup lists load first so combos can match each sale's ids.
        Me.TitlesTableAdapter.Fill(Me.PubsDataSet.titles)
        Me.StoresTableAdapter.Fill(Me.PubsDataSet.stores)
        Me.SalesTableAdapter.Fill(Me.PubsDataSet.sales)

    End Sub

End Class
