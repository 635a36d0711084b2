''' <summary>
''' Drives the employee form by typing a job id into the tool strip box and clicking FillByJobID,
''' then reads the job ids back from the grid. MessageShownBy captures and closes any message box
''' the click raises, so no test blocks on it.
''' </summary>
Public Class EmployeeFormTests

    ''' <summary>
    ''' Reads the fifth cell of each row as a Short, in grid order.
    ''' </summary>
    Private Shared Function JobIdsInGrid(ByVal form As EmployeeForm_GoRound3) As Short()
        Return form.EmployeeDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CShort(row.Cells(4).Value)).ToArray()
    End Function

    ' Clicks FillByJobID and returns the text of the message box it shows, closing it; Nothing if none shows.
    Private Shared Function MessageOnFillByJobID(ByVal form As EmployeeForm_GoRound3) As String
        Return MessageShownBy(AddressOf form.FillByJobIDToolStripButton.PerformClick)
    End Function

    <Fact>
    Public Sub AfterLoadTheGridListsEveryEmployee()
        Using form As New EmployeeForm_GoRound3
            form.Show()
            ' Sorting keeps the check independent of load order: seven employees, three on job 5
            ' and two on job 7.
            Assert.Equal(New Short() {5, 5, 5, 7, 7, 11, 13}, JobIdsInGrid(form).OrderBy(Function(id) id))
        End Using
    End Sub

    <Fact>
    Public Sub FillByJobIDReplacesTheRowsWithThatJobsEmployees()
        Using form As New EmployeeForm_GoRound3
            form.Show()
            Assert.Equal(100, form.Job_idToolStripTextBox.Width)
            form.Job_idToolStripTextBox.Text = "5"
            Assert.Null(MessageOnFillByJobID(form))
            Assert.Equal(New Short() {5, 5, 5}, JobIdsInGrid(form))
            form.Job_idToolStripTextBox.Text = "7"
            Assert.Null(MessageOnFillByJobID(form))
            Assert.Equal(New Short() {7, 7}, JobIdsInGrid(form))
            form.Job_idToolStripTextBox.Text = "99"
            ' A job id that no employee has, such as 99, empties the grid without any message.
            Assert.Null(MessageOnFillByJobID(form))
            Assert.Empty(JobIdsInGrid(form))
        End Using
    End Sub

    <Fact>
    Public Sub TextThatIsNoJobIdShowsTheConversionErrorAndKeepsTheRows()
        Using form As New EmployeeForm_GoRound3
            form.Show()
            For Each typed As String In {"", "abc"}
                form.Job_idToolStripTextBox.Text = typed
                ' Both texts fail the string-to-Short conversion, and the form shows that error in
                ' a message box rather than throwing; all seven loaded rows stay.
                Assert.Equal(String.Format("Conversion from string ""{0}"" to type 'Short' is not valid.", typed), MessageOnFillByJobID(form))
                Assert.Equal(7, JobIdsInGrid(form).Length)
            Next
        End Using
    End Sub
End Class
