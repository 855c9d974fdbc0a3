'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AMDBv3DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableJOBS_SCHEDULED As JOBS_SCHEDULEDDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("JOBS_SCHEDULED")) Is Nothing) Then
                MyBase.Tables.Add(New JOBS_SCHEDULEDDataTable(ds.Tables("JOBS_SCHEDULED")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JOBS_SCHEDULED() As JOBS_SCHEDULEDDataTable
        Get
            Return Me.tableJOBS_SCHEDULED
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AMDBv3DataSet = CType(MyBase.Clone,AMDBv3DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("JOBS_SCHEDULED")) Is Nothing) Then
                MyBase.Tables.Add(New JOBS_SCHEDULEDDataTable(ds.Tables("JOBS_SCHEDULED")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableJOBS_SCHEDULED = CType(MyBase.Tables("JOBS_SCHEDULED"),JOBS_SCHEDULEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJOBS_SCHEDULED) Is Nothing) Then
                Me.tableJOBS_SCHEDULED.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AMDBv3DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AMDBv3DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableJOBS_SCHEDULED = New JOBS_SCHEDULEDDataTable
        MyBase.Tables.Add(Me.tableJOBS_SCHEDULED)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJOBS_SCHEDULED() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AMDBv3DataSet = New AMDBv3DataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    Public Delegate Sub JOBS_SCHEDULEDRowChangeEventHandler(ByVal sender As Object, ByVal e As JOBS_SCHEDULEDRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JOBS_SCHEDULEDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As JOBS_SCHEDULEDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As JOBS_SCHEDULEDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As JOBS_SCHEDULEDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JOBS_SCHEDULEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of JOBS_SCHEDULEDRow)
        
        Private columnJob_Name As Global.System.Data.DataColumn
        
        Private columnJob_Sources As Global.System.Data.DataColumn
        
        Private columnJob_Destinations As Global.System.Data.DataColumn
        
        Private columnJob_ArchiveLocation As Global.System.Data.DataColumn
        
        Private columnControl_ArchiveDays As Global.System.Data.DataColumn
        
        Private columnControl_ArchiveMonths As Global.System.Data.DataColumn
        
        Private columnControl_ArchiveYears As Global.System.Data.DataColumn
        
        Private columnControl_UseModified As Global.System.Data.DataColumn
        
        Private columnControl_MigrateType As Global.System.Data.DataColumn
        
        Private columnControl_DeleteEmpty As Global.System.Data.DataColumn
        
        Private columnControl_Utilization As Global.System.Data.DataColumn
        
        Private columnControl_Archivetext As Global.System.Data.DataColumn
        
        Private columnControl_Schedule_Type As Global.System.Data.DataColumn
        
        Private columnControl_Schedule_Time As Global.System.Data.DataColumn
        
        Private columnControl_Schedule_Weekly_Days As Global.System.Data.DataColumn
        
        Private columnControl_Schedule_Once_Date As Global.System.Data.DataColumn
        
        Private columnControl_Schedule_Monthly_DayInst As Global.System.Data.DataColumn
        
        Private columnControl_Schedule_Monthly_Day As Global.System.Data.DataColumn
        
        Private columnControl_RunNow As Global.System.Data.DataColumn
        
        Private columnControl_Notify_Addresses As Global.System.Data.DataColumn
        
        Private columnControl_Job_Type As Global.System.Data.DataColumn
        
        Private columnControl_TestRun As Global.System.Data.DataColumn
        
        Private columnControl_ArchiveNoExten As Global.System.Data.DataColumn
        
        Private columnStats_LastRunResult As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JOBS_SCHEDULED"
            Me.BeginInit
            Me.InitClass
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
                Return Me.columnJob_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_SourcesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Sources
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_DestinationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Destinations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_ArchiveLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_ArchiveLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_ArchiveDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveMonthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_ArchiveMonths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveYearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_ArchiveYears
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_UseModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_UseModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_MigrateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_MigrateType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_DeleteEmptyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_DeleteEmpty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_UtilizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Utilization
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchivetextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Archivetext
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Schedule_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Schedule_Time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Weekly_DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Schedule_Weekly_Days
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Once_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Schedule_Once_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Monthly_DayInstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Schedule_Monthly_DayInst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Monthly_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Schedule_Monthly_Day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_RunNowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_RunNow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Notify_AddressesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Notify_Addresses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Job_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Job_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_TestRunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_TestRun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveNoExtenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_ArchiveNoExten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_LastRunResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStats_LastRunResult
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOBS_SCHEDULEDRow
            Get
                Return CType(Me.Rows(index),JOBS_SCHEDULEDRow)
            End Get
        End Property
        
        Public Event JOBS_SCHEDULEDRowChanging As JOBS_SCHEDULEDRowChangeEventHandler
        
        Public Event JOBS_SCHEDULEDRowChanged As JOBS_SCHEDULEDRowChangeEventHandler
        
        Public Event JOBS_SCHEDULEDRowDeleting As JOBS_SCHEDULEDRowChangeEventHandler
        
        Public Event JOBS_SCHEDULEDRowDeleted As JOBS_SCHEDULEDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJOBS_SCHEDULEDRow(ByVal row As JOBS_SCHEDULEDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJOBS_SCHEDULEDRow( _
                    ByVal Job_Name As String,  _
                    ByVal Job_Sources As String,  _
                    ByVal Job_Destinations As String,  _
                    ByVal Job_ArchiveLocation As String,  _
                    ByVal Control_ArchiveDays As Integer,  _
                    ByVal Control_ArchiveMonths As Integer,  _
                    ByVal Control_ArchiveYears As Integer,  _
                    ByVal Control_UseModified As Boolean,  _
                    ByVal Control_MigrateType As Integer,  _
                    ByVal Control_DeleteEmpty As Boolean,  _
                    ByVal Control_Utilization As Integer,  _
                    ByVal Control_Archivetext As String,  _
                    ByVal Control_Schedule_Type As Integer,  _
                    ByVal Control_Schedule_Time As Date,  _
                    ByVal Control_Schedule_Weekly_Days As String,  _
                    ByVal Control_Schedule_Once_Date As Date,  _
                    ByVal Control_Schedule_Monthly_DayInst As Integer,  _
                    ByVal Control_Schedule_Monthly_Day As Integer,  _
                    ByVal Control_RunNow As Boolean,  _
                    ByVal Control_Notify_Addresses As String,  _
                    ByVal Control_Job_Type As Integer,  _
                    ByVal Control_TestRun As Boolean,  _
                    ByVal Control_ArchiveNoExten As Boolean,  _
                    ByVal Stats_LastRunResult As Integer) As JOBS_SCHEDULEDRow
            Dim rowJOBS_SCHEDULEDRow As JOBS_SCHEDULEDRow = CType(Me.NewRow,JOBS_SCHEDULEDRow)
            Dim columnValuesArray() As Object = New Object() {Job_Name, Job_Sources, Job_Destinations, Job_ArchiveLocation, Control_ArchiveDays, Control_ArchiveMonths, Control_ArchiveYears, Control_UseModified, Control_MigrateType, Control_DeleteEmpty, Control_Utilization, Control_Archivetext, Control_Schedule_Type, Control_Schedule_Time, Control_Schedule_Weekly_Days, Control_Schedule_Once_Date, Control_Schedule_Monthly_DayInst, Control_Schedule_Monthly_Day, Control_RunNow, Control_Notify_Addresses, Control_Job_Type, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult}
            rowJOBS_SCHEDULEDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOBS_SCHEDULEDRow)
            Return rowJOBS_SCHEDULEDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJob_Name(ByVal Job_Name As String) As JOBS_SCHEDULEDRow
            Return CType(Me.Rows.Find(New Object() {Job_Name}),JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOBS_SCHEDULEDDataTable = CType(MyBase.Clone,JOBS_SCHEDULEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOBS_SCHEDULEDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJob_Name = MyBase.Columns("Job_Name")
            Me.columnJob_Sources = MyBase.Columns("Job_Sources")
            Me.columnJob_Destinations = MyBase.Columns("Job_Destinations")
            Me.columnJob_ArchiveLocation = MyBase.Columns("Job_ArchiveLocation")
            Me.columnControl_ArchiveDays = MyBase.Columns("Control_ArchiveDays")
            Me.columnControl_ArchiveMonths = MyBase.Columns("Control_ArchiveMonths")
            Me.columnControl_ArchiveYears = MyBase.Columns("Control_ArchiveYears")
            Me.columnControl_UseModified = MyBase.Columns("Control_UseModified")
            Me.columnControl_MigrateType = MyBase.Columns("Control_MigrateType")
            Me.columnControl_DeleteEmpty = MyBase.Columns("Control_DeleteEmpty")
            Me.columnControl_Utilization = MyBase.Columns("Control_Utilization")
            Me.columnControl_Archivetext = MyBase.Columns("Control_Archivetext")
            Me.columnControl_Schedule_Type = MyBase.Columns("Control_Schedule_Type")
            Me.columnControl_Schedule_Time = MyBase.Columns("Control_Schedule_Time")
            Me.columnControl_Schedule_Weekly_Days = MyBase.Columns("Control_Schedule_Weekly_Days")
            Me.columnControl_Schedule_Once_Date = MyBase.Columns("Control_Schedule_Once_Date")
            Me.columnControl_Schedule_Monthly_DayInst = MyBase.Columns("Control_Schedule_Monthly_DayInst")
            Me.columnControl_Schedule_Monthly_Day = MyBase.Columns("Control_Schedule_Monthly_Day")
            Me.columnControl_RunNow = MyBase.Columns("Control_RunNow")
            Me.columnControl_Notify_Addresses = MyBase.Columns("Control_Notify_Addresses")
            Me.columnControl_Job_Type = MyBase.Columns("Control_Job_Type")
            Me.columnControl_TestRun = MyBase.Columns("Control_TestRun")
            Me.columnControl_ArchiveNoExten = MyBase.Columns("Control_ArchiveNoExten")
            Me.columnStats_LastRunResult = MyBase.Columns("Stats_LastRunResult")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJob_Name = New Global.System.Data.DataColumn("Job_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Name)
            Me.columnJob_Sources = New Global.System.Data.DataColumn("Job_Sources", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Sources)
            Me.columnJob_Destinations = New Global.System.Data.DataColumn("Job_Destinations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Destinations)
            Me.columnJob_ArchiveLocation = New Global.System.Data.DataColumn("Job_ArchiveLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_ArchiveLocation)
            Me.columnControl_ArchiveDays = New Global.System.Data.DataColumn("Control_ArchiveDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveDays)
            Me.columnControl_ArchiveMonths = New Global.System.Data.DataColumn("Control_ArchiveMonths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveMonths)
            Me.columnControl_ArchiveYears = New Global.System.Data.DataColumn("Control_ArchiveYears", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveYears)
            Me.columnControl_UseModified = New Global.System.Data.DataColumn("Control_UseModified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_UseModified)
            Me.columnControl_MigrateType = New Global.System.Data.DataColumn("Control_MigrateType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_MigrateType)
            Me.columnControl_DeleteEmpty = New Global.System.Data.DataColumn("Control_DeleteEmpty", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_DeleteEmpty)
            Me.columnControl_Utilization = New Global.System.Data.DataColumn("Control_Utilization", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Utilization)
            Me.columnControl_Archivetext = New Global.System.Data.DataColumn("Control_Archivetext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Archivetext)
            Me.columnControl_Schedule_Type = New Global.System.Data.DataColumn("Control_Schedule_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Type)
            Me.columnControl_Schedule_Time = New Global.System.Data.DataColumn("Control_Schedule_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Time)
            Me.columnControl_Schedule_Weekly_Days = New Global.System.Data.DataColumn("Control_Schedule_Weekly_Days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Weekly_Days)
            Me.columnControl_Schedule_Once_Date = New Global.System.Data.DataColumn("Control_Schedule_Once_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Once_Date)
            Me.columnControl_Schedule_Monthly_DayInst = New Global.System.Data.DataColumn("Control_Schedule_Monthly_DayInst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Monthly_DayInst)
            Me.columnControl_Schedule_Monthly_Day = New Global.System.Data.DataColumn("Control_Schedule_Monthly_Day", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Schedule_Monthly_Day)
            Me.columnControl_RunNow = New Global.System.Data.DataColumn("Control_RunNow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_RunNow)
            Me.columnControl_Notify_Addresses = New Global.System.Data.DataColumn("Control_Notify_Addresses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Notify_Addresses)
            Me.columnControl_Job_Type = New Global.System.Data.DataColumn("Control_Job_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Job_Type)
            Me.columnControl_TestRun = New Global.System.Data.DataColumn("Control_TestRun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_TestRun)
            Me.columnControl_ArchiveNoExten = New Global.System.Data.DataColumn("Control_ArchiveNoExten", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_ArchiveNoExten)
            Me.columnStats_LastRunResult = New Global.System.Data.DataColumn("Stats_LastRunResult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStats_LastRunResult)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJob_Name}, true))
            Me.columnJob_Name.AllowDBNull = false
            Me.columnJob_Name.Unique = true
            Me.columnJob_Name.MaxLength = 100
            Me.columnJob_Sources.AllowDBNull = false
            Me.columnJob_Sources.MaxLength = 2147483647
            Me.columnJob_Destinations.AllowDBNull = false
            Me.columnJob_Destinations.MaxLength = 2147483647
            Me.columnJob_ArchiveLocation.AllowDBNull = false
            Me.columnJob_ArchiveLocation.MaxLength = 2147483647
            Me.columnControl_ArchiveDays.AllowDBNull = false
            Me.columnControl_ArchiveMonths.AllowDBNull = false
            Me.columnControl_ArchiveYears.AllowDBNull = false
            Me.columnControl_UseModified.AllowDBNull = false
            Me.columnControl_MigrateType.AllowDBNull = false
            Me.columnControl_DeleteEmpty.AllowDBNull = false
            Me.columnControl_Utilization.AllowDBNull = false
            Me.columnControl_Archivetext.AllowDBNull = false
            Me.columnControl_Archivetext.MaxLength = 50
            Me.columnControl_Schedule_Type.AllowDBNull = false
            Me.columnControl_Schedule_Time.AllowDBNull = false
            Me.columnControl_Schedule_Weekly_Days.MaxLength = 100
            Me.columnControl_Notify_Addresses.MaxLength = 2147483647
            Me.columnControl_Job_Type.AllowDBNull = false
            Me.columnControl_TestRun.AllowDBNull = false
            Me.columnControl_ArchiveNoExten.AllowDBNull = false
            Me.columnStats_LastRunResult.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJOBS_SCHEDULEDRow() As JOBS_SCHEDULEDRow
            Return CType(Me.NewRow,JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOBS_SCHEDULEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOBS_SCHEDULEDRowChangedEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowChanged(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOBS_SCHEDULEDRowChangingEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowChanging(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JOBS_SCHEDULEDRowDeletedEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowDeleted(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JOBS_SCHEDULEDRowDeletingEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowDeleting(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJOBS_SCHEDULEDRow(ByVal row As JOBS_SCHEDULEDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
            attribute2.FixedValue = "JOBS_SCHEDULEDDataTable"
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
    Public Class JOBS_SCHEDULEDRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOBS_SCHEDULED As JOBS_SCHEDULEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOBS_SCHEDULED = CType(Me.Table,JOBS_SCHEDULEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_Name() As String
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Job_NameColumn),String)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_Sources() As String
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Job_SourcesColumn),String)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_SourcesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_Destinations() As String
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Job_DestinationsColumn),String)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_DestinationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_ArchiveLocation() As String
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Job_ArchiveLocationColumn),String)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Job_ArchiveLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_ArchiveDays() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveDaysColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_ArchiveMonths() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveMonthsColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_ArchiveYears() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveYearsColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveYearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_UseModified() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_UseModifiedColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_UseModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_MigrateType() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_MigrateTypeColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_MigrateTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_DeleteEmpty() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_DeleteEmptyColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_DeleteEmptyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Utilization() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_UtilizationColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_UtilizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Archivetext() As String
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchivetextColumn),String)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchivetextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Schedule_Type() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TypeColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Schedule_Time() As Date
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TimeColumn),Date)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Schedule_Weekly_Days() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Weekly_Days' in table 'JOBS_SCHEDULED' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Schedule_Once_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Once_Date' in table 'JOBS_SCHEDULED' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Schedule_Monthly_DayInst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Monthly_DayInst' in table 'JOBS_SCHEDULED' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Schedule_Monthly_Day() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Monthly_Day' in table 'JOBS_SCHEDULED' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_RunNow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_RunNowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_RunNow' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_RunNowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Notify_Addresses() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Notify_Addresses' in table 'JOBS_SCHEDULED' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Job_Type() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_Job_TypeColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_Job_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_TestRun() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_TestRunColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_TestRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_ArchiveNoExten() As Boolean
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Control_ArchiveNoExtenColumn),Boolean)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Control_ArchiveNoExtenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_LastRunResult() As Integer
            Get
                Return CType(Me(Me.tableJOBS_SCHEDULED.Stats_LastRunResultColumn),Integer)
            End Get
            Set
                Me(Me.tableJOBS_SCHEDULED.Stats_LastRunResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_Schedule_Weekly_DaysNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_Schedule_Weekly_DaysNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Weekly_DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_Schedule_Once_DateNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_Schedule_Once_DateNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Once_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_Schedule_Monthly_DayInstNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_Schedule_Monthly_DayInstNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayInstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_Schedule_Monthly_DayNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_Schedule_Monthly_DayNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Schedule_Monthly_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_RunNowNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_RunNowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_RunNowNull()
            Me(Me.tableJOBS_SCHEDULED.Control_RunNowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_Notify_AddressesNull() As Boolean
            Return Me.IsNull(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_Notify_AddressesNull()
            Me(Me.tableJOBS_SCHEDULED.Control_Notify_AddressesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
