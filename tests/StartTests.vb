<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks the program's start-up choices through a subclass of the application class, without
''' running the message loop. The assembly attribute above runs every test one at a time.
''' </summary>
Public Class StartTests

    ' The program's own start, given the command line that a user would type.
    Private Class StartedWith
        Inherits Global.Chapter4TheirWay.My.MyApplication

        Public Function MainFormFor(ByVal arguments As String()) As Form
            ' The start reads InternalCommandLine as its arguments, so setting it before
            ' OnCreateMainForm acts as a typed command line.
            Me.InternalCommandLine = New ObjectModel.ReadOnlyCollection(Of String)(arguments)
            Me.OnCreateMainForm()
            Return Me.MainForm
        End Function

        ' What the start does with an exception that ends up outside the forms: True when the program goes on.
        Public Function GoesOnAfter(ByVal failure As Exception) As Boolean
            ' The event args begin with ExitApplication True, so the result is True only if a
            ' handler ran and cleared it.
            Dim e As New ApplicationServices.UnhandledExceptionEventArgs(True, failure)
            Return Me.OnUnhandledException(e) AndAlso Not e.ExitApplication
        End Function
    End Class

    <Theory>
    <InlineData("StoreSaleForm_GoRound1", GetType(StoreSaleForm_GoRound1))>
    <InlineData("SalesForm_GoRound2", GetType(SalesForm_GoRound2))>
    <InlineData("EmployeeForm_GoRound3", GetType(EmployeeForm_GoRound3))>
    Public Sub TheStartOpensTheFormNamedByItsArgument(ByVal argument As String, ByVal expected As Type)
        Using opened As Form = New StartedWith().MainFormFor({argument})
            Assert.IsType(expected, opened)
        End Using
    End Sub

    <Fact>
    Public Sub WithNoArgumentTheStartOpensEmployees()
        Using opened As Form = New StartedWith().MainFormFor({})
            Assert.IsType(Of EmployeeForm_GoRound3)(opened)
        End Using
    End Sub

    <Fact>
    Public Sub AnErrorThatAFormLeavesIsShownAndTheProgramGoesOn()
        Dim started As New StartedWith()
        Using form As New SalesForm_GoRound2
            form.Show()
            form.BindingNavigatorAddNewItem.PerformClick()
            ' Moving off a new row that has no store fails, and Record.Exception keeps that
            ' failure for the handler instead of ending the test.
            Dim failure = Record.Exception(Sub() form.BindingNavigatorMoveFirstItem.PerformClick())
            Dim goesOn As Boolean
            ' The handler shows the message in a box, which MessageShownBy captures and closes so
            ' the call can return.
            Assert.Equal("Column 'stor_id' does not allow nulls.", MessageShownBy(Sub() goesOn = started.GoesOnAfter(failure)))
            Assert.True(goesOn)
            ' Deleting the incomplete new row brings the count back to six.
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("of 6", form.BindingNavigatorCountItem.Text)
        End Using
    End Sub
End Class
