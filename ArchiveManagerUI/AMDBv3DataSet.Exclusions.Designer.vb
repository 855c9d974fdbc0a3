Partial Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EXCLUSIONSDataTable
        Inherits Global.System.Data.TypedTableBase(Of EXCLUSIONSRow)
        
        Private _pathColumn As Global.System.Data.DataColumn
        
        Public Event EXCLUSIONSRowChanged As EXCLUSIONSRowChangeEventHandler
        
        Public Event EXCLUSIONSRowDeleting As EXCLUSIONSRowChangeEventHandler
        
        Public Event EXCLUSIONSRowDeleted As EXCLUSIONSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddEXCLUSIONSRow(ByVal row As EXCLUSIONSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddEXCLUSIONSRow(ByVal Apply_All As Boolean, ByVal Job_name As String, ByVal Path As String) As EXCLUSIONSRow
            Dim rowEXCLUSIONSRow As EXCLUSIONSRow = CType(Me.NewRow,EXCLUSIONSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Apply_All, Job_name, Path}
            rowEXCLUSIONSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEXCLUSIONSRow)
            Return rowEXCLUSIONSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBy_id(ByVal _id As Integer) As EXCLUSIONSRow
            Return CType(Me.Rows.Find(New Object() {_id}),EXCLUSIONSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EXCLUSIONSDataTable = CType(MyBase.Clone,EXCLUSIONSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EXCLUSIONSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.idColumn = MyBase.Columns("_id")
            Me.applyAllColumn = MyBase.Columns("Apply_All")
            Me.jobNameColumn = MyBase.Columns("Job_name")
            Me._pathColumn = MyBase.Columns("Path")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeColumns()
            Me.idColumn = New Global.System.Data.DataColumn("_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.idColumn)
            Me.applyAllColumn = New Global.System.Data.DataColumn("Apply_All", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.applyAllColumn)
            Me.jobNameColumn = New Global.System.Data.DataColumn("Job_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jobNameColumn)
            Me._pathColumn = New Global.System.Data.DataColumn("Path", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._pathColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.idColumn}, true))
            Me.idColumn.AutoIncrement = true
            Me.idColumn.AutoIncrementSeed = -1
            Me.idColumn.AutoIncrementStep = -1
            Me.idColumn.AllowDBNull = false
            Me.idColumn.ReadOnly = true
            Me.idColumn.Unique = true
            Me.applyAllColumn.AllowDBNull = false
            Me.jobNameColumn.AllowDBNull = false
            Me.jobNameColumn.MaxLength = 100
            Me._pathColumn.AllowDBNull = false
            Me._pathColumn.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewEXCLUSIONSRow() As EXCLUSIONSRow
            Return CType(Me.NewRow,EXCLUSIONSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EXCLUSIONSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EXCLUSIONSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EXCLUSIONSRowChanged(Me, New EXCLUSIONSRowChangeEvent(CType(e.Row,EXCLUSIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EXCLUSIONSRowChanging(Me, New EXCLUSIONSRowChangeEvent(CType(e.Row,EXCLUSIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EXCLUSIONSRowDeleted(Me, New EXCLUSIONSRowChangeEvent(CType(e.Row,EXCLUSIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EXCLUSIONSRowDeleting(Me, New EXCLUSIONSRowChangeEvent(CType(e.Row,EXCLUSIONSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveEXCLUSIONSRow(ByVal row As EXCLUSIONSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AMDBv3DataSet = New AMDBv3DataSet()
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
            attribute2.FixedValue = "EXCLUSIONSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EXCLUSIONSRow
        Inherits Global.System.Data.DataRow
        
        Private exclusionsTable As EXCLUSIONSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.exclusionsTable = CType(Me.Table,EXCLUSIONSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _id() As Integer
            Get
                Return CType(Me(Me.exclusionsTable._idColumn),Integer)
            End Get
            Set
                Me(Me.exclusionsTable._idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Apply_All() As Boolean
            Get
                Return CType(Me(Me.exclusionsTable.Apply_AllColumn),Boolean)
            End Get
            Set
                Me(Me.exclusionsTable.Apply_AllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_name() As String
            Get
                Return CType(Me(Me.exclusionsTable.Job_nameColumn),String)
            End Get
            Set
                Me(Me.exclusionsTable.Job_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Path() As String
            Get
                Return CType(Me(Me.exclusionsTable.PathColumn),String)
            End Get
            Set
                Me(Me.exclusionsTable.PathColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JOBS_RUNNINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of JOBS_RUNNINGRow)
        
        Private jobNameColumn As Global.System.Data.DataColumn
        
        Private controlArchiveDateColumn As Global.System.Data.DataColumn
        
        Private _controlShouldRunColumn As Global.System.Data.DataColumn
        
        Private controlIsRunningColumn As Global.System.Data.DataColumn
        
        Private _statsStatusColumn As Global.System.Data.DataColumn
        
        Private _statsCurrentItemColumn As Global.System.Data.DataColumn
        
        Private _statsFileCountCheckedColumn As Global.System.Data.DataColumn
        
        Private _statsFileCountMigratedColumn As Global.System.Data.DataColumn
        
        Private _statsFileSizeCheckedColumn As Global.System.Data.DataColumn
        
        Private _statsFileSizeMigratedColumn As Global.System.Data.DataColumn
        
        Private statsErrorCountColumn As Global.System.Data.DataColumn
        
        Private _statsStartTimeColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JOBS_RUNNING"
            Me.BeginInit
            Me.InitializeColumns
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jobNameColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlArchiveDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ShouldRunColumn() As Global.System.Data.DataColumn
            Get
                Return Me._controlShouldRunColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_IsRunningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlIsRunningColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statsStatusColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_CurrentItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statsCurrentItemColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_FileCountCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statsFileCountCheckedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_FileCountMigratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statsFileCountMigratedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_FileSizeCheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statsFileSizeCheckedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_FileSizeMigratedColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statsFileSizeMigratedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_ErrorCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.statsErrorCountColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_StartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._statsStartTimeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOBS_RUNNINGRow
            Get
                Return CType(Me.Rows(index),JOBS_RUNNINGRow)
            End Get
        End Property
        
        Public Event JOBS_RUNNINGRowChanging As JOBS_RUNNINGRowChangeEventHandler
        
        Public Event JOBS_RUNNINGRowChanged As JOBS_RUNNINGRowChangeEventHandler
        
        Public Event JOBS_RUNNINGRowDeleting As JOBS_RUNNINGRowChangeEventHandler
        
        Public Event JOBS_RUNNINGRowDeleted As JOBS_RUNNINGRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJOBS_RUNNINGRow(ByVal row As JOBS_RUNNINGRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJOBS_RUNNINGRow( _
                    ByVal Job_Name As String,  _
                    ByVal Control_ArchiveDate As Date,  _
                    ByVal Control_ShouldRun As Boolean,  _
                    ByVal Control_IsRunning As Boolean,  _
                    ByVal Stats_Status As String,  _
                    ByVal Stats_CurrentItem As String,  _
                    ByVal Stats_FileCountChecked As Long,  _
                    ByVal Stats_FileCountMigrated As Long,  _
                    ByVal Stats_FileSizeChecked As Long,  _
                    ByVal Stats_FileSizeMigrated As Long,  _
                    ByVal Stats_ErrorCount As Long,  _
                    ByVal Stats_StartTime As Date) As JOBS_RUNNINGRow
            Dim rowJOBS_RUNNINGRow As JOBS_RUNNINGRow = CType(Me.NewRow,JOBS_RUNNINGRow)
            Dim columnValuesArray() As Object = New Object() {Job_Name, Control_ArchiveDate, Control_ShouldRun, Control_IsRunning, Stats_Status, Stats_CurrentItem, Stats_FileCountChecked, Stats_FileCountMigrated, Stats_FileSizeChecked, Stats_FileSizeMigrated, Stats_ErrorCount, Stats_StartTime}
            rowJOBS_RUNNINGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOBS_RUNNINGRow)
            Return rowJOBS_RUNNINGRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJob_Name(ByVal Job_Name As String) As JOBS_RUNNINGRow
            Return CType(Me.Rows.Find(New Object() {Job_Name}),JOBS_RUNNINGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOBS_RUNNINGDataTable = CType(MyBase.Clone,JOBS_RUNNINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOBS_RUNNINGDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.jobNameColumn = MyBase.Columns("Job_Name")
            Me.controlArchiveDateColumn = MyBase.Columns("Control_ArchiveDate")
            Me._controlShouldRunColumn = MyBase.Columns("Control_ShouldRun")
            Me.controlIsRunningColumn = MyBase.Columns("Control_IsRunning")
            Me._statsStatusColumn = MyBase.Columns("Stats_Status")
            Me._statsCurrentItemColumn = MyBase.Columns("Stats_CurrentItem")
            Me._statsFileCountCheckedColumn = MyBase.Columns("Stats_FileCountChecked")
            Me._statsFileCountMigratedColumn = MyBase.Columns("Stats_FileCountMigrated")
            Me._statsFileSizeCheckedColumn = MyBase.Columns("Stats_FileSizeChecked")
            Me._statsFileSizeMigratedColumn = MyBase.Columns("Stats_FileSizeMigrated")
            Me.statsErrorCountColumn = MyBase.Columns("Stats_ErrorCount")
            Me._statsStartTimeColumn = MyBase.Columns("Stats_StartTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitializeColumns()
            Me.jobNameColumn = New Global.System.Data.DataColumn("Job_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jobNameColumn)
            Me.controlArchiveDateColumn = New Global.System.Data.DataColumn("Control_ArchiveDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlArchiveDateColumn)
            Me._controlShouldRunColumn = New Global.System.Data.DataColumn("Control_ShouldRun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._controlShouldRunColumn)
            Me.controlIsRunningColumn = New Global.System.Data.DataColumn("Control_IsRunning", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlIsRunningColumn)
            Me._statsStatusColumn = New Global.System.Data.DataColumn("Stats_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statsStatusColumn)
            Me._statsCurrentItemColumn = New Global.System.Data.DataColumn("Stats_CurrentItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statsCurrentItemColumn)
            Me._statsFileCountCheckedColumn = New Global.System.Data.DataColumn("Stats_FileCountChecked", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statsFileCountCheckedColumn)
            Me._statsFileCountMigratedColumn = New Global.System.Data.DataColumn("Stats_FileCountMigrated", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statsFileCountMigratedColumn)
            Me._statsFileSizeCheckedColumn = New Global.System.Data.DataColumn("Stats_FileSizeChecked", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statsFileSizeCheckedColumn)
            Me._statsFileSizeMigratedColumn = New Global.System.Data.DataColumn("Stats_FileSizeMigrated", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statsFileSizeMigratedColumn)
            Me.statsErrorCountColumn = New Global.System.Data.DataColumn("Stats_ErrorCount", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.statsErrorCountColumn)
            Me._statsStartTimeColumn = New Global.System.Data.DataColumn("Stats_StartTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._statsStartTimeColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.jobNameColumn}, true))
            Me.jobNameColumn.AllowDBNull = false
            Me.jobNameColumn.Unique = true
            Me.jobNameColumn.MaxLength = 100
            Me._statsStatusColumn.MaxLength = 100
            Me._statsCurrentItemColumn.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJOBS_RUNNINGRow() As JOBS_RUNNINGRow
            Return CType(Me.NewRow,JOBS_RUNNINGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOBS_RUNNINGRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOBS_RUNNINGRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JOBS_RUNNINGRowChanged(Me, New JOBS_RUNNINGRowChangeEvent(CType(e.Row,JOBS_RUNNINGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JOBS_RUNNINGRowChanging(Me, New JOBS_RUNNINGRowChangeEvent(CType(e.Row,JOBS_RUNNINGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JOBS_RUNNINGRowDeleted(Me, New JOBS_RUNNINGRowChangeEvent(CType(e.Row,JOBS_RUNNINGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JOBS_RUNNINGRowDeleting(Me, New JOBS_RUNNINGRowChangeEvent(CType(e.Row,JOBS_RUNNINGRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJOBS_RUNNINGRow(ByVal row As JOBS_RUNNINGRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
