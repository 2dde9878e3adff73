Option Strict Off
Option Explicit On

Partial Public Class ALTATO_Test_FrameworkDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MSP_EXT_NEW_PARAMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event MSP_EXT_NEW_PARAMRowDeleting As MSP_EXT_NEW_PARAMRowChangeEventHandler
        
        Public Event MSP_EXT_NEW_PARAMRowDeleted As MSP_EXT_NEW_PARAMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMSP_EXT_NEW_PARAMRow(ByVal row As MSP_EXT_NEW_PARAMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMSP_EXT_NEW_PARAMRow(ByVal Name As String, ByVal Type As String, ByVal Value As String, ByVal TestName As String, ByVal Sequence As Integer, ByVal CommandSequence As Integer) As MSP_EXT_NEW_PARAMRow
            Dim rowMSP_EXT_NEW_PARAMRow As MSP_EXT_NEW_PARAMRow = CType(Me.NewRow,MSP_EXT_NEW_PARAMRow)
            Dim columnValuesArray() As Object = New Object() {Name, Type, Value, TestName, Sequence, CommandSequence}
            rowMSP_EXT_NEW_PARAMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMSP_EXT_NEW_PARAMRow)
            Return rowMSP_EXT_NEW_PARAMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MSP_EXT_NEW_PARAMDataTable = CType(MyBase.Clone,MSP_EXT_NEW_PARAMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MSP_EXT_NEW_PARAMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnType = MyBase.Columns("Type")
            Me.columnValue = MyBase.Columns("Value")
            Me.columnTestName = MyBase.Columns("TestName")
            Me.columnSequence = MyBase.Columns("Sequence")
            Me.columnCommandSequence = MyBase.Columns("CommandSequence")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnValue = New Global.System.Data.DataColumn("Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValue)
            Me.columnTestName = New Global.System.Data.DataColumn("TestName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestName)
            Me.columnSequence = New Global.System.Data.DataColumn("Sequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSequence)
            Me.columnCommandSequence = New Global.System.Data.DataColumn("CommandSequence", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommandSequence)
            Me.columnName.AllowDBNull = false
            Me.columnName.MaxLength = 50
            Me.columnType.AllowDBNull = false
            Me.columnType.MaxLength = 50
            Me.columnValue.MaxLength = 50
            Me.columnTestName.AllowDBNull = false
            Me.columnTestName.MaxLength = 50
            Me.columnSequence.AllowDBNull = false
            Me.columnCommandSequence.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMSP_EXT_NEW_PARAMRow() As MSP_EXT_NEW_PARAMRow
            Return CType(Me.NewRow,MSP_EXT_NEW_PARAMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MSP_EXT_NEW_PARAMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MSP_EXT_NEW_PARAMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MSP_EXT_NEW_PARAMRowChangedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_PARAMRowChanged(Me, New MSP_EXT_NEW_PARAMRowChangeEvent(CType(e.Row,MSP_EXT_NEW_PARAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MSP_EXT_NEW_PARAMRowChangingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_PARAMRowChanging(Me, New MSP_EXT_NEW_PARAMRowChangeEvent(CType(e.Row,MSP_EXT_NEW_PARAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MSP_EXT_NEW_PARAMRowDeletedEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_PARAMRowDeleted(Me, New MSP_EXT_NEW_PARAMRowChangeEvent(CType(e.Row,MSP_EXT_NEW_PARAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MSP_EXT_NEW_PARAMRowDeletingEvent) Is Nothing) Then
                RaiseEvent MSP_EXT_NEW_PARAMRowDeleting(Me, New MSP_EXT_NEW_PARAMRowChangeEvent(CType(e.Row,MSP_EXT_NEW_PARAMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMSP_EXT_NEW_PARAMRow(ByVal row As MSP_EXT_NEW_PARAMRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ALTATO_Test_FrameworkDataSet = New ALTATO_Test_FrameworkDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MSP_EXT_NEW_PARAMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_ASSEMBLYRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_ASSEMBLY As MSP_EXT_NEW_ASSEMBLYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_ASSEMBLY = CType(Me.Table,MSP_EXT_NEW_ASSEMBLYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_ASSEMBLY.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_ASSEMBLY.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_ASSEMBLY.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'MSP_EXT_NEW_ASSEMBLY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_ASSEMBLY.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_ASSEMBLY.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullNameNull()
            Me(Me.tableMSP_EXT_NEW_ASSEMBLY.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_WORKFLOWRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_WORKFLOW As MSP_EXT_NEW_WORKFLOWDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_WORKFLOW = CType(Me.Table,MSP_EXT_NEW_WORKFLOWDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOW.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOW.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MSP_EXT_NEW_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssemblyName' in table 'MSP_EXT_NEW_WORKFLOW' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassName' in table 'MSP_EXT_NEW_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOW.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOW.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullAssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullAssemblyName' in table 'MSP_EXT_NEW_WORKFLOW' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableMSP_EXT_NEW_WORKFLOW.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssemblyNameNull()
            Me(Me.tableMSP_EXT_NEW_WORKFLOW.AssemblyNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClassNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClassNameNull()
            Me(Me.tableMSP_EXT_NEW_WORKFLOW.ClassNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullAssemblyNameNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullAssemblyNameNull()
            Me(Me.tableMSP_EXT_NEW_WORKFLOW.FullAssemblyNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MSP_EXT_NEW_WORKFLOWCOMMANDRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_WORKFLOWCOMMAND As MSP_EXT_NEW_WORKFLOWCOMMANDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND = CType(Me.Table,MSP_EXT_NEW_WORKFLOWCOMMANDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommandName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND.CommandNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_WORKFLOWCOMMAND.CommandNameColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MSP_EXT_NEW_TESTRow
        Inherits Global.System.Data.DataRow
        
        Private tableMSP_EXT_NEW_TEST As MSP_EXT_NEW_TESTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMSP_EXT_NEW_TEST = CType(Me.Table,MSP_EXT_NEW_TESTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_TEST.NameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'MSP_EXT_NEW_TEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkflowName() As String
            Get
                Return CType(Me(Me.tableMSP_EXT_NEW_TEST.WorkflowNameColumn),String)
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.WorkflowNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssemblyName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.AssemblyNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssemblyName' in table 'MSP_EXT_NEW_TEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.AssemblyNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClassName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.ClassNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassName' in table 'MSP_EXT_NEW_TEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.ClassNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.DateSubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSubmitted' in table 'MSP_EXT_NEW_TEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.DateSubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Duration() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.DurationColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Duration' in table 'MSP_EXT_NEW_TEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.DurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteOnce() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteOnce' in table 'MSP_EXT_NEW_TEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.ExecuteOnceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartTime' in table 'MSP_EXT_NEW_TEST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExecuteImmediately() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExecuteImmediately' in table 'MSP_EXT_NEW_TEST' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMSP_EXT_NEW_TEST.ExecuteImmediatelyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMSP_EXT_NEW_TEST.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableMSP_EXT_NEW_TEST.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
