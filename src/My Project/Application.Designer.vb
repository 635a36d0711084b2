Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        ' The first command-line argument names the form to open; with none, the last go-round's form.
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Select Case If(Me.CommandLineArgs.Count > 0, Me.CommandLineArgs(0), "")
                Case "StoreSaleForm_GoRound1" : Me.MainForm = Global.Chapter4TheirWay.My.Forms.StoreSaleForm_GoRound1
                Case "SalesForm_GoRound2" : Me.MainForm = Global.Chapter4TheirWay.My.Forms.SalesForm_GoRound2
                Case Else : Me.MainForm = Global.Chapter4TheirWay.My.Forms.EmployeeForm_GoRound3
            End Select
        End Sub
    End Class
End Namespace
