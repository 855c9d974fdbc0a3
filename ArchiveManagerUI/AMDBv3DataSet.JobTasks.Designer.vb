Option Strict Off
Option Explicit On

Partial Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOBEXTINSTRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property InstructionText() As String
            Get
                Try
                    Return CType(Me(Me.jobExtInstTable.ExtraTextColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'xcvxcv' in table 'JOBEXTINST' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.jobExtInstTable.ExtraTextColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInstructionTextNull() As Boolean
            Return Me.IsNull(Me.jobExtInstTable.ExtraTextColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInstructionTextNull()
            Me(Me.jobExtInstTable.ExtraTextColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class TASKS_POSTJOBDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_POSTJOBRow)

        Private idColumn As Global.System.Data.DataColumn

        Private jobNameColumn As Global.System.Data.DataColumn

        Private _waitColumn As Global.System.Data.DataColumn

        Private _commandColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TASKS_POSTJOB"
            Me.BeginInit()
            Me.InitColumnsAndConstraints()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.idColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Job_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jobNameColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WaitColumn() As Global.System.Data.DataColumn
            Get
                Return Me._waitColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CommandColumn() As Global.System.Data.DataColumn
            Get
                Return Me._commandColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TASKS_POSTJOBRow
            Get
                Return CType(Me.Rows(index), TASKS_POSTJOBRow)
            End Get
        End Property

        Public Event TASKS_POSTJOBRowChanging As TASKS_POSTJOBRowChangeEventHandler

        Public Event TASKS_POSTJOBRowChanged As TASKS_POSTJOBRowChangeEventHandler

        Public Event TASKS_POSTJOBRowDeleting As TASKS_POSTJOBRowChangeEventHandler

        Public Event TASKS_POSTJOBRowDeleted As TASKS_POSTJOBRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTASKS_POSTJOBRow(ByVal row As TASKS_POSTJOBRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTASKS_POSTJOBRow(ByVal Job_Name As String, ByVal Wait As Boolean, ByVal Command As String) As TASKS_POSTJOBRow
            Dim rowTASKS_POSTJOBRow As TASKS_POSTJOBRow = CType(Me.NewRow, TASKS_POSTJOBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Job_Name, Wait, Command}
            rowTASKS_POSTJOBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTASKS_POSTJOBRow)
            Return rowTASKS_POSTJOBRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy_id(ByVal _id As Integer) As TASKS_POSTJOBRow
            Return CType(Me.Rows.Find(New Object() {_id}), TASKS_POSTJOBRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TASKS_POSTJOBDataTable = CType(MyBase.Clone, TASKS_POSTJOBDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TASKS_POSTJOBDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.idColumn = MyBase.Columns("_id")
            Me.jobNameColumn = MyBase.Columns("Job_Name")
            Me._waitColumn = MyBase.Columns("Wait")
            Me._commandColumn = MyBase.Columns("Command")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitColumnsAndConstraints()
            Me.idColumn = New Global.System.Data.DataColumn("_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.idColumn)
            Me.jobNameColumn = New Global.System.Data.DataColumn("Job_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jobNameColumn)
            Me._waitColumn = New Global.System.Data.DataColumn("Wait", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._waitColumn)
            Me._commandColumn = New Global.System.Data.DataColumn("Command", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._commandColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.idColumn}, True))
            Me.idColumn.AutoIncrement = True
            Me.idColumn.AutoIncrementSeed = -1
            Me.idColumn.AutoIncrementStep = -1
            Me.idColumn.AllowDBNull = False
            Me.idColumn.ReadOnly = True
            Me.idColumn.Unique = True
            Me.jobNameColumn.AllowDBNull = False
            Me.jobNameColumn.MaxLength = 100
            Me._waitColumn.AllowDBNull = False
            Me._commandColumn.AllowDBNull = False
            Me._commandColumn.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTASKS_POSTJOBRow() As TASKS_POSTJOBRow
            Return CType(Me.NewRow, TASKS_POSTJOBRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TASKS_POSTJOBRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TASKS_POSTJOBRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TASKS_POSTJOBRowChangedEvent) Is Nothing) Then
                RaiseEvent TASKS_POSTJOBRowChanged(Me, New TASKS_POSTJOBRowChangeEvent(CType(e.Row, TASKS_POSTJOBRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TASKS_POSTJOBRowChangingEvent) Is Nothing) Then
                RaiseEvent TASKS_POSTJOBRowChanging(Me, New TASKS_POSTJOBRowChangeEvent(CType(e.Row, TASKS_POSTJOBRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TASKS_POSTJOBRowDeletedEvent) Is Nothing) Then
                RaiseEvent TASKS_POSTJOBRowDeleted(Me, New TASKS_POSTJOBRowChangeEvent(CType(e.Row, TASKS_POSTJOBRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TASKS_POSTJOBRowDeletingEvent) Is Nothing) Then
                RaiseEvent TASKS_POSTJOBRowDeleting(Me, New TASKS_POSTJOBRowChangeEvent(CType(e.Row, TASKS_POSTJOBRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveTASKS_POSTJOBRow(ByVal row As TASKS_POSTJOBRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AMDBv3DataSet = New AMDBv3DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TASKS_POSTJOBDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class TASKS_POSTJOBRow
        Inherits Global.System.Data.DataRow

        Private tableTASKS_POSTJOB As TASKS_POSTJOBDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTASKS_POSTJOB = CType(Me.Table, TASKS_POSTJOBDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _id() As Integer
            Get
                Return CType(Me(Me.tableTASKS_POSTJOB._idColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableTASKS_POSTJOB._idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Job_Name() As String
            Get
                Return CType(Me(Me.tableTASKS_POSTJOB.Job_NameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTASKS_POSTJOB.Job_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Wait() As Boolean
            Get
                Return CType(Me(Me.tableTASKS_POSTJOB.WaitColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableTASKS_POSTJOB.WaitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Command() As String
            Get
                Return CType(Me(Me.tableTASKS_POSTJOB.CommandColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableTASKS_POSTJOB.CommandColumn) = value
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class TASKS_PREJOBDataTable
        Inherits Global.System.Data.TypedTableBase(Of TASKS_PREJOBRow)

        Private idColumn As Global.System.Data.DataColumn

        Private jobNameColumn As Global.System.Data.DataColumn

        Private _waitColumn As Global.System.Data.DataColumn

        Private _commandColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "TASKS_PREJOB"
            Me.BeginInit()
            Me.InitColumnsAndConstraints()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property _idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.idColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Job_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jobNameColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property WaitColumn() As Global.System.Data.DataColumn
            Get
                Return Me._waitColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CommandColumn() As Global.System.Data.DataColumn
            Get
                Return Me._commandColumn
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TASKS_PREJOBRow
            Get
                Return CType(Me.Rows(index), TASKS_PREJOBRow)
            End Get
        End Property

        Public Event TASKS_PREJOBRowChanging As TASKS_PREJOBRowChangeEventHandler

        Public Event TASKS_PREJOBRowChanged As TASKS_PREJOBRowChangeEventHandler

        Public Event TASKS_PREJOBRowDeleting As TASKS_PREJOBRowChangeEventHandler

        Public Event TASKS_PREJOBRowDeleted As TASKS_PREJOBRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddTASKS_PREJOBRow(ByVal row As TASKS_PREJOBRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddTASKS_PREJOBRow(ByVal Job_Name As String, ByVal Wait As Boolean, ByVal Command As String) As TASKS_PREJOBRow
            Dim rowTASKS_PREJOBRow As TASKS_PREJOBRow = CType(Me.NewRow, TASKS_PREJOBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Job_Name, Wait, Command}
            rowTASKS_PREJOBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTASKS_PREJOBRow)
            Return rowTASKS_PREJOBRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindBy_id(ByVal _id As Integer) As TASKS_PREJOBRow
            Return CType(Me.Rows.Find(New Object() {_id}), TASKS_PREJOBRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TASKS_PREJOBDataTable = CType(MyBase.Clone, TASKS_PREJOBDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TASKS_PREJOBDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.idColumn = MyBase.Columns("_id")
            Me.jobNameColumn = MyBase.Columns("Job_Name")
            Me._waitColumn = MyBase.Columns("Wait")
            Me._commandColumn = MyBase.Columns("Command")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitColumnsAndConstraints()
            Me.idColumn = New Global.System.Data.DataColumn("_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.idColumn)
            Me.jobNameColumn = New Global.System.Data.DataColumn("Job_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jobNameColumn)
            Me._waitColumn = New Global.System.Data.DataColumn("Wait", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._waitColumn)
            Me._commandColumn = New Global.System.Data.DataColumn("Command", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._commandColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.idColumn}, True))
            Me.idColumn.AutoIncrement = True
            Me.idColumn.AutoIncrementSeed = -1
            Me.idColumn.AutoIncrementStep = -1
            Me.idColumn.AllowDBNull = False
            Me.idColumn.ReadOnly = True
            Me.idColumn.Unique = True
            Me.jobNameColumn.AllowDBNull = False
            Me.jobNameColumn.MaxLength = 100
            Me._waitColumn.AllowDBNull = False
            Me._commandColumn.AllowDBNull = False
            Me._commandColumn.MaxLength = 2147483647
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewTASKS_PREJOBRow() As TASKS_PREJOBRow
            Return CType(Me.NewRow, TASKS_PREJOBRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TASKS_PREJOBRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TASKS_PREJOBRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TASKS_PREJOBRowChangedEvent) Is Nothing) Then
                RaiseEvent TASKS_PREJOBRowChanged(Me, New TASKS_PREJOBRowChangeEvent(CType(e.Row, TASKS_PREJOBRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TASKS_PREJOBRowChangingEvent) Is Nothing) Then
                RaiseEvent TASKS_PREJOBRowChanging(Me, New TASKS_PREJOBRowChangeEvent(CType(e.Row, TASKS_PREJOBRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TASKS_PREJOBRowDeletedEvent) Is Nothing) Then
                RaiseEvent TASKS_PREJOBRowDeleted(Me, New TASKS_PREJOBRowChangeEvent(CType(e.Row, TASKS_PREJOBRow), e.Action))
            End If
        End Sub

    End Class

End Class
