''' <summary>
''' Fills the employee table in the data set when the form loads, and refills the same table from
''' the adapter's FillByJobID query when the toolbar button is clicked.
''' </summary>
Public Class EmployeeForm_GoRound3

    Private Sub EmployeeForm_GoRound3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.EmployeeTableAdapter.Fill(Me.PubsDataSet_employee.employee)

    End Sub

    Private Sub FillByJobIDToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByJobIDToolStripButton.Click
        Try
            ' CType to Short throws if the text is empty, not numeric or outside -32768 to 32767;
            ' the Catch then shows the error message and the query is not run.
            Me.EmployeeTableAdapter.FillByJobID(Me.PubsDataSet_employee.employee, CType(Me.Job_idToolStripTextBox.Text, Short))
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
