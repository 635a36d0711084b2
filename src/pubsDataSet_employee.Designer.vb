'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("pubsDataSet_employee")>  _
Public Class pubsDataSet_employee
    Inherits Global.System.Data.DataSet
    
    Private tableemployee As employeeDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.DataSetName = "pubsDataSet_employee"
        Me.tableemployee = New employeeDataTable
        MyBase.Tables.Add(Me.tableemployee)
        Me.EndInit
    End Sub
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property employee() As employeeDataTable
        Get
            Return Me.tableemployee
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable()>  _
    Public Class employeeDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "employee"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Dim columnemp_id As Global.System.Data.DataColumn = MyBase.Columns.Add("emp_id", GetType(String))
            MyBase.Columns.Add("fname", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("minit", GetType(String))
            MyBase.Columns.Add("lname", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("job_id", GetType(Short)).AllowDBNull = false
            MyBase.Columns.Add("job_lvl", GetType(Short))
            MyBase.Columns.Add("pub_id", GetType(String)).AllowDBNull = false
            MyBase.Columns.Add("hire_date", GetType(Date)).AllowDBNull = false
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnemp_id}, true))
            columnemp_id.AllowDBNull = false
        End Sub
    End Class
End Class

Namespace pubsDataSet_employeeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class employeeTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As Global.Npgsql.NpgsqlDataAdapter
        
        Private _commandCollection() As Global.Npgsql.NpgsqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.Npgsql.NpgsqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.Npgsql.NpgsqlDataAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.Npgsql.NpgsqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Dim connection As Global.Npgsql.NpgsqlConnection = New Global.Npgsql.NpgsqlConnection(Global.Chapter4TheirWay.My.MySettings.Default.pubsConnectionString)
            Me._commandCollection = New Global.Npgsql.NpgsqlCommand(1) {}
            Me._commandCollection(0) = New Global.Npgsql.NpgsqlCommand("SELECT emp_id, fname, minit, lname, job_id, job_lvl, pub_id, hire_date FROM employee", connection)
            Me._commandCollection(1) = New Global.Npgsql.NpgsqlCommand("SELECT emp_id, fname, minit, lname, job_id, job_lvl, pub_id, hire_date FROM employee WHERE job_id = @job_id", connection)
            Me._commandCollection(1).Parameters.Add(New Global.Npgsql.NpgsqlParameter("@job_id", Global.NpgsqlTypes.NpgsqlDbType.Smallint))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As pubsDataSet_employee.employeeDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByJobID(ByVal dataTable As pubsDataSet_employee.employeeDataTable, ByVal job_id As Short) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = job_id
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
