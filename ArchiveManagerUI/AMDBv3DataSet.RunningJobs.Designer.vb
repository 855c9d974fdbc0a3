Partial Public Class AMDBv3DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class JOBS_RUNNINGDataTable
        Inherits Global.System.Data.TypedTableBase(Of JOBS_RUNNINGRow)
        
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
            attribute2.FixedValue = "JOBS_RUNNINGDataTable"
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
    Public Class JOBS_RUNNINGRow
        Inherits Global.System.Data.DataRow
        
        Private jobsRunningTable As JOBS_RUNNINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.jobsRunningTable = CType(Me.Table,JOBS_RUNNINGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_Name() As String
            Get
                Return CType(Me(Me.jobsRunningTable.Job_NameColumn),String)
            End Get
            Set
                Me(Me.jobsRunningTable.Job_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_ArchiveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Control_ArchiveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ArchiveDate' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Control_ArchiveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_ShouldRun() As Boolean
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Control_ShouldRunColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_ShouldRun' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Control_ShouldRunColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_IsRunning() As Boolean
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Control_IsRunningColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_IsRunning' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Control_IsRunningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_Status() As String
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_Status' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_CurrentItem() As String
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_CurrentItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_CurrentItem' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_CurrentItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_FileCountChecked() As Long
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_FileCountCheckedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileCountChecked' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_FileCountCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_FileCountMigrated() As Long
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_FileCountMigratedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileCountMigrated' in table 'JOBS_RUNNING' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_FileCountMigratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_FileSizeChecked() As Long
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_FileSizeCheckedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileSizeChecked' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_FileSizeCheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_FileSizeMigrated() As Long
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_FileSizeMigratedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_FileSizeMigrated' in table 'JOBS_RUNNING' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_FileSizeMigratedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_ErrorCount() As Long
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_ErrorCountColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_ErrorCount' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_ErrorCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stats_StartTime() As Date
            Get
                Try 
                    Return CType(Me(Me.jobsRunningTable.Stats_StartTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stats_StartTime' in table 'JOBS_RUNNING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.jobsRunningTable.Stats_StartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_ArchiveDateNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Control_ArchiveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_ArchiveDateNull()
            Me(Me.jobsRunningTable.Control_ArchiveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_ShouldRunNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Control_ShouldRunColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_ShouldRunNull()
            Me(Me.jobsRunningTable.Control_ShouldRunColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_IsRunningNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Control_IsRunningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_IsRunningNull()
            Me(Me.jobsRunningTable.Control_IsRunningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_StatusNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_StatusNull()
            Me(Me.jobsRunningTable.Stats_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_CurrentItemNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_CurrentItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_CurrentItemNull()
            Me(Me.jobsRunningTable.Stats_CurrentItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_FileCountCheckedNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_FileCountCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_FileCountCheckedNull()
            Me(Me.jobsRunningTable.Stats_FileCountCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_FileCountMigratedNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_FileCountMigratedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_FileCountMigratedNull()
            Me(Me.jobsRunningTable.Stats_FileCountMigratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_FileSizeCheckedNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_FileSizeCheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_FileSizeCheckedNull()
            Me(Me.jobsRunningTable.Stats_FileSizeCheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_FileSizeMigratedNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_FileSizeMigratedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_FileSizeMigratedNull()
            Me(Me.jobsRunningTable.Stats_FileSizeMigratedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_ErrorCountNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_ErrorCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_ErrorCountNull()
            Me(Me.jobsRunningTable.Stats_ErrorCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStats_StartTimeNull() As Boolean
            Return Me.IsNull(Me.jobsRunningTable.Stats_StartTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStats_StartTimeNull()
            Me(Me.jobsRunningTable.Stats_StartTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class JOBS_SCHEDULEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of JOBS_SCHEDULEDRow)
        
        Private jobNameColumn As Global.System.Data.DataColumn
        
        Private _jobSourcesColumn As Global.System.Data.DataColumn
        
        Private _jobDestinationsColumn As Global.System.Data.DataColumn
        
        Private jobArchiveLocationColumn As Global.System.Data.DataColumn
        
        Private controlArchiveDaysColumn As Global.System.Data.DataColumn
        
        Private controlArchiveMonthsColumn As Global.System.Data.DataColumn
        
        Private controlArchiveYearsColumn As Global.System.Data.DataColumn
        
        Private controlUseModifiedColumn As Global.System.Data.DataColumn
        
        Private controlMigrateTypeColumn As Global.System.Data.DataColumn
        
        Private controlDeleteEmptyColumn As Global.System.Data.DataColumn
        
        Private controlUtilizationColumn As Global.System.Data.DataColumn
        
        Private controlArchivetextColumn As Global.System.Data.DataColumn
        
        Private controlScheduleTypeColumn As Global.System.Data.DataColumn
        
        Private controlScheduleTimeColumn As Global.System.Data.DataColumn
        
        Private controlScheduleWeeklyDaysColumn As Global.System.Data.DataColumn
        
        Private controlScheduleOnceDateColumn As Global.System.Data.DataColumn
        
        Private _controlScheduleMonthlyDayInstColumn As Global.System.Data.DataColumn
        
        Private controlScheduleMonthlyDayColumn As Global.System.Data.DataColumn
        
        Private controlRunNowColumn As Global.System.Data.DataColumn
        
        Private controlNotifyAddressesColumn As Global.System.Data.DataColumn
        
        Private _controlJobTypeColumn As Global.System.Data.DataColumn
        
        Private _controlTestRunColumn As Global.System.Data.DataColumn
        
        Private _controlArchiveNoExtenColumn As Global.System.Data.DataColumn
        
        Private statsLastRunResultColumn As Global.System.Data.DataColumn
        
        Private controlArchiveAllFilesColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JOBS_SCHEDULED"
            Me.BeginInit
            Me.CreateColumns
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
        Public ReadOnly Property Job_SourcesColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobSourcesColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_DestinationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me._jobDestinationsColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_ArchiveLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jobArchiveLocationColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlArchiveDaysColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveMonthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlArchiveMonthsColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveYearsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlArchiveYearsColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_UseModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlUseModifiedColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_MigrateTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlMigrateTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_DeleteEmptyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlDeleteEmptyColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_UtilizationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlUtilizationColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchivetextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlArchivetextColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlScheduleTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_TimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlScheduleTimeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Weekly_DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlScheduleWeeklyDaysColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Once_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlScheduleOnceDateColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Monthly_DayInstColumn() As Global.System.Data.DataColumn
            Get
                Return Me._controlScheduleMonthlyDayInstColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Schedule_Monthly_DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlScheduleMonthlyDayColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_RunNowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlRunNowColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Notify_AddressesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlNotifyAddressesColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_Job_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._controlJobTypeColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_TestRunColumn() As Global.System.Data.DataColumn
            Get
                Return Me._controlTestRunColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveNoExtenColumn() As Global.System.Data.DataColumn
            Get
                Return Me._controlArchiveNoExtenColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Stats_LastRunResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.statsLastRunResultColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_ArchiveAllFilesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.controlArchiveAllFilesColumn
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
                    ByVal Stats_LastRunResult As Integer,  _
                    ByVal Control_ArchiveAllFiles As Boolean) As JOBS_SCHEDULEDRow
            Dim rowJOBS_SCHEDULEDRow As JOBS_SCHEDULEDRow = CType(Me.NewRow,JOBS_SCHEDULEDRow)
            Dim columnValuesArray() As Object = New Object() {Job_Name, Job_Sources, Job_Destinations, Job_ArchiveLocation, Control_ArchiveDays, Control_ArchiveMonths, Control_ArchiveYears, Control_UseModified, Control_MigrateType, Control_DeleteEmpty, Control_Utilization, Control_Archivetext, Control_Schedule_Type, Control_Schedule_Time, Control_Schedule_Weekly_Days, Control_Schedule_Once_Date, Control_Schedule_Monthly_DayInst, Control_Schedule_Monthly_Day, Control_RunNow, Control_Notify_Addresses, Control_Job_Type, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult, Control_ArchiveAllFiles}
            rowJOBS_SCHEDULEDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOBS_SCHEDULEDRow)
            Return rowJOBS_SCHEDULEDRow
        End Function
        
    End Class
    
End Class
