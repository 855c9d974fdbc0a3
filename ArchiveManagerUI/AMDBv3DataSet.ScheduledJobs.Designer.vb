Option Strict Off
Option Explicit On

Partial Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOBS_SCHEDULEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of JOBS_SCHEDULEDRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByJob_Name(ByVal Job_Name As String) As JOBS_SCHEDULEDRow
            Return CType(Me.Rows.Find(New Object() {Job_Name}),JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOBS_SCHEDULEDDataTable = CType(MyBase.Clone,JOBS_SCHEDULEDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOBS_SCHEDULEDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.jobNameColumn = MyBase.Columns("Job_Name")
            Me._jobSourcesColumn = MyBase.Columns("Job_Sources")
            Me._jobDestinationsColumn = MyBase.Columns("Job_Destinations")
            Me.jobArchiveLocationColumn = MyBase.Columns("Job_ArchiveLocation")
            Me.controlArchiveDaysColumn = MyBase.Columns("Control_ArchiveDays")
            Me.controlArchiveMonthsColumn = MyBase.Columns("Control_ArchiveMonths")
            Me.controlArchiveYearsColumn = MyBase.Columns("Control_ArchiveYears")
            Me.controlUseModifiedColumn = MyBase.Columns("Control_UseModified")
            Me.controlMigrateTypeColumn = MyBase.Columns("Control_MigrateType")
            Me.controlDeleteEmptyColumn = MyBase.Columns("Control_DeleteEmpty")
            Me.controlUtilizationColumn = MyBase.Columns("Control_Utilization")
            Me.controlArchivetextColumn = MyBase.Columns("Control_Archivetext")
            Me.controlScheduleTypeColumn = MyBase.Columns("Control_Schedule_Type")
            Me.controlScheduleTimeColumn = MyBase.Columns("Control_Schedule_Time")
            Me.controlScheduleWeeklyDaysColumn = MyBase.Columns("Control_Schedule_Weekly_Days")
            Me.controlScheduleOnceDateColumn = MyBase.Columns("Control_Schedule_Once_Date")
            Me._controlScheduleMonthlyDayInstColumn = MyBase.Columns("Control_Schedule_Monthly_DayInst")
            Me.controlScheduleMonthlyDayColumn = MyBase.Columns("Control_Schedule_Monthly_Day")
            Me.controlRunNowColumn = MyBase.Columns("Control_RunNow")
            Me.controlNotifyAddressesColumn = MyBase.Columns("Control_Notify_Addresses")
            Me._controlJobTypeColumn = MyBase.Columns("Control_Job_Type")
            Me._controlTestRunColumn = MyBase.Columns("Control_TestRun")
            Me._controlArchiveNoExtenColumn = MyBase.Columns("Control_ArchiveNoExten")
            Me.statsLastRunResultColumn = MyBase.Columns("Stats_LastRunResult")
            Me.controlArchiveAllFilesColumn = MyBase.Columns("Control_ArchiveAllFiles")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub CreateColumns()
            Me.jobNameColumn = New Global.System.Data.DataColumn("Job_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jobNameColumn)
            Me._jobSourcesColumn = New Global.System.Data.DataColumn("Job_Sources", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobSourcesColumn)
            Me._jobDestinationsColumn = New Global.System.Data.DataColumn("Job_Destinations", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._jobDestinationsColumn)
            Me.jobArchiveLocationColumn = New Global.System.Data.DataColumn("Job_ArchiveLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jobArchiveLocationColumn)
            Me.controlArchiveDaysColumn = New Global.System.Data.DataColumn("Control_ArchiveDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlArchiveDaysColumn)
            Me.controlArchiveMonthsColumn = New Global.System.Data.DataColumn("Control_ArchiveMonths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlArchiveMonthsColumn)
            Me.controlArchiveYearsColumn = New Global.System.Data.DataColumn("Control_ArchiveYears", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlArchiveYearsColumn)
            Me.controlUseModifiedColumn = New Global.System.Data.DataColumn("Control_UseModified", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlUseModifiedColumn)
            Me.controlMigrateTypeColumn = New Global.System.Data.DataColumn("Control_MigrateType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlMigrateTypeColumn)
            Me.controlDeleteEmptyColumn = New Global.System.Data.DataColumn("Control_DeleteEmpty", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlDeleteEmptyColumn)
            Me.controlUtilizationColumn = New Global.System.Data.DataColumn("Control_Utilization", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlUtilizationColumn)
            Me.controlArchivetextColumn = New Global.System.Data.DataColumn("Control_Archivetext", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlArchivetextColumn)
            Me.controlScheduleTypeColumn = New Global.System.Data.DataColumn("Control_Schedule_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlScheduleTypeColumn)
            Me.controlScheduleTimeColumn = New Global.System.Data.DataColumn("Control_Schedule_Time", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlScheduleTimeColumn)
            Me.controlScheduleWeeklyDaysColumn = New Global.System.Data.DataColumn("Control_Schedule_Weekly_Days", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlScheduleWeeklyDaysColumn)
            Me.controlScheduleOnceDateColumn = New Global.System.Data.DataColumn("Control_Schedule_Once_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlScheduleOnceDateColumn)
            Me._controlScheduleMonthlyDayInstColumn = New Global.System.Data.DataColumn("Control_Schedule_Monthly_DayInst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._controlScheduleMonthlyDayInstColumn)
            Me.controlScheduleMonthlyDayColumn = New Global.System.Data.DataColumn("Control_Schedule_Monthly_Day", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlScheduleMonthlyDayColumn)
            Me.controlRunNowColumn = New Global.System.Data.DataColumn("Control_RunNow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlRunNowColumn)
            Me.controlNotifyAddressesColumn = New Global.System.Data.DataColumn("Control_Notify_Addresses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlNotifyAddressesColumn)
            Me._controlJobTypeColumn = New Global.System.Data.DataColumn("Control_Job_Type", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._controlJobTypeColumn)
            Me._controlTestRunColumn = New Global.System.Data.DataColumn("Control_TestRun", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._controlTestRunColumn)
            Me._controlArchiveNoExtenColumn = New Global.System.Data.DataColumn("Control_ArchiveNoExten", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._controlArchiveNoExtenColumn)
            Me.statsLastRunResultColumn = New Global.System.Data.DataColumn("Stats_LastRunResult", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.statsLastRunResultColumn)
            Me.controlArchiveAllFilesColumn = New Global.System.Data.DataColumn("Control_ArchiveAllFiles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.controlArchiveAllFilesColumn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.jobNameColumn}, true))
            Me.jobNameColumn.AllowDBNull = false
            Me.jobNameColumn.Unique = true
            Me.jobNameColumn.MaxLength = 100
            Me._jobSourcesColumn.AllowDBNull = false
            Me._jobSourcesColumn.MaxLength = 2147483647
            Me._jobDestinationsColumn.AllowDBNull = false
            Me._jobDestinationsColumn.MaxLength = 2147483647
            Me.jobArchiveLocationColumn.AllowDBNull = false
            Me.jobArchiveLocationColumn.MaxLength = 2147483647
            Me.controlArchiveDaysColumn.AllowDBNull = false
            Me.controlArchiveMonthsColumn.AllowDBNull = false
            Me.controlArchiveYearsColumn.AllowDBNull = false
            Me.controlUseModifiedColumn.AllowDBNull = false
            Me.controlMigrateTypeColumn.AllowDBNull = false
            Me.controlDeleteEmptyColumn.AllowDBNull = false
            Me.controlUtilizationColumn.AllowDBNull = false
            Me.controlArchivetextColumn.AllowDBNull = false
            Me.controlArchivetextColumn.MaxLength = 50
            Me.controlScheduleTypeColumn.AllowDBNull = false
            Me.controlScheduleTimeColumn.AllowDBNull = false
            Me.controlScheduleWeeklyDaysColumn.MaxLength = 100
            Me.controlNotifyAddressesColumn.MaxLength = 2147483647
            Me._controlJobTypeColumn.AllowDBNull = false
            Me._controlTestRunColumn.AllowDBNull = false
            Me._controlArchiveNoExtenColumn.AllowDBNull = false
            Me.statsLastRunResultColumn.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewJOBS_SCHEDULEDRow() As JOBS_SCHEDULEDRow
            Return CType(Me.NewRow,JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOBS_SCHEDULEDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOBS_SCHEDULEDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOBS_SCHEDULEDRowChangedEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowChanged(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOBS_SCHEDULEDRowChangingEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowChanging(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JOBS_SCHEDULEDRowDeletedEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowDeleted(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JOBS_SCHEDULEDRowDeletingEvent) Is Nothing) Then
                RaiseEvent JOBS_SCHEDULEDRowDeleting(Me, New JOBS_SCHEDULEDRowChangeEvent(CType(e.Row,JOBS_SCHEDULEDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveJOBS_SCHEDULEDRow(ByVal row As JOBS_SCHEDULEDRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "JOBS_SCHEDULEDDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class JOBS_SCHEDULEDRow
        Inherits Global.System.Data.DataRow
        
        Private jobsScheduledTable As JOBS_SCHEDULEDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.jobsScheduledTable = CType(Me.Table,JOBS_SCHEDULEDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Job_Name() As String
            Get
                Return CType(Me(Me.jobsScheduledTable.Job_NameColumn),String)
            End Get
            Set
                Me(Me.jobsScheduledTable.Job_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Job_Sources() As String
            Get
                Return CType(Me(Me.jobsScheduledTable.Job_SourcesColumn),String)
            End Get
            Set
                Me(Me.jobsScheduledTable.Job_SourcesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Job_Destinations() As String
            Get
                Return CType(Me(Me.jobsScheduledTable.Job_DestinationsColumn),String)
            End Get
            Set
                Me(Me.jobsScheduledTable.Job_DestinationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Job_ArchiveLocation() As String
            Get
                Return CType(Me(Me.jobsScheduledTable.Job_ArchiveLocationColumn),String)
            End Get
            Set
                Me(Me.jobsScheduledTable.Job_ArchiveLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_ArchiveDays() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_ArchiveDaysColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_ArchiveDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_ArchiveMonths() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_ArchiveMonthsColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_ArchiveMonthsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_ArchiveYears() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_ArchiveYearsColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_ArchiveYearsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_UseModified() As Boolean
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_UseModifiedColumn),Boolean)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_UseModifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_MigrateType() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_MigrateTypeColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_MigrateTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_DeleteEmpty() As Boolean
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_DeleteEmptyColumn),Boolean)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_DeleteEmptyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Utilization() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_UtilizationColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_UtilizationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Archivetext() As String
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_ArchivetextColumn),String)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_ArchivetextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Schedule_Type() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_Schedule_TypeColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Schedule_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Schedule_Time() As Date
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_Schedule_TimeColumn),Date)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Schedule_TimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Schedule_Weekly_Days() As String
            Get
                Try 
                    Return CType(Me(Me.jobsScheduledTable.Control_Schedule_Weekly_DaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Weekly_Days' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Schedule_Weekly_DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Schedule_Once_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.jobsScheduledTable.Control_Schedule_Once_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Once_Date' in table 'JOBS_SCHEDULED' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Schedule_Once_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Schedule_Monthly_DayInst() As Integer
            Get
                Try 
                    Return CType(Me(Me.jobsScheduledTable.Control_Schedule_Monthly_DayInstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Monthly_DayInst' in table 'JOBS_SCHEDULED' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Schedule_Monthly_DayInstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Schedule_Monthly_Day() As Integer
            Get
                Try 
                    Return CType(Me(Me.jobsScheduledTable.Control_Schedule_Monthly_DayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Schedule_Monthly_Day' in table 'JOBS_SCHEDULED' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Schedule_Monthly_DayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_RunNow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.jobsScheduledTable.Control_RunNowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_RunNow' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_RunNowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Notify_Addresses() As String
            Get
                Try 
                    Return CType(Me(Me.jobsScheduledTable.Control_Notify_AddressesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Notify_Addresses' in table 'JOBS_SCHEDULED' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Notify_AddressesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_Job_Type() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_Job_TypeColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_Job_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_TestRun() As Boolean
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_TestRunColumn),Boolean)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_TestRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_ArchiveNoExten() As Boolean
            Get
                Return CType(Me(Me.jobsScheduledTable.Control_ArchiveNoExtenColumn),Boolean)
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_ArchiveNoExtenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Stats_LastRunResult() As Integer
            Get
                Return CType(Me(Me.jobsScheduledTable.Stats_LastRunResultColumn),Integer)
            End Get
            Set
                Me(Me.jobsScheduledTable.Stats_LastRunResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Control_ArchiveAllFiles() As Boolean
            Get
                Try 
                    Return CType(Me(Me.jobsScheduledTable.Control_ArchiveAllFilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ArchiveAllFiles' in table 'JOBS_SCHEDULED' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsScheduledTable.Control_ArchiveAllFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsControl_Schedule_Weekly_DaysNull() As Boolean
            Return Me.IsNull(Me.jobsScheduledTable.Control_Schedule_Weekly_DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetControl_Schedule_Weekly_DaysNull()
            Me(Me.jobsScheduledTable.Control_Schedule_Weekly_DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsControl_Schedule_Once_DateNull() As Boolean
            Return Me.IsNull(Me.jobsScheduledTable.Control_Schedule_Once_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetControl_Schedule_Once_DateNull()
            Me(Me.jobsScheduledTable.Control_Schedule_Once_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsControl_Schedule_Monthly_DayInstNull() As Boolean
            Return Me.IsNull(Me.jobsScheduledTable.Control_Schedule_Monthly_DayInstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetControl_Schedule_Monthly_DayInstNull()
            Me(Me.jobsScheduledTable.Control_Schedule_Monthly_DayInstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsControl_Schedule_Monthly_DayNull() As Boolean
            Return Me.IsNull(Me.jobsScheduledTable.Control_Schedule_Monthly_DayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetControl_Schedule_Monthly_DayNull()
            Me(Me.jobsScheduledTable.Control_Schedule_Monthly_DayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsControl_RunNowNull() As Boolean
            Return Me.IsNull(Me.jobsScheduledTable.Control_RunNowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetControl_RunNowNull()
            Me(Me.jobsScheduledTable.Control_RunNowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsControl_Notify_AddressesNull() As Boolean
            Return Me.IsNull(Me.jobsScheduledTable.Control_Notify_AddressesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetControl_Notify_AddressesNull()
            Me(Me.jobsScheduledTable.Control_Notify_AddressesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsControl_ArchiveAllFilesNull() As Boolean
            Return Me.IsNull(Me.jobsScheduledTable.Control_ArchiveAllFilesColumn)
        End Function
        
    End Class
    
End Class
