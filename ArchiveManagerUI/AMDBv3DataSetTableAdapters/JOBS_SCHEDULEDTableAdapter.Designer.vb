Option Strict Off
Option Explicit On

Namespace AMDBv3DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class JOBS_SCHEDULEDTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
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
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "JOBS_SCHEDULED"
            tableMapping.ColumnMappings.Add("Job_Name", "Job_Name")
            tableMapping.ColumnMappings.Add("Job_Sources", "Job_Sources")
            tableMapping.ColumnMappings.Add("Job_Destinations", "Job_Destinations")
            tableMapping.ColumnMappings.Add("Job_ArchiveLocation", "Job_ArchiveLocation")
            tableMapping.ColumnMappings.Add("Control_ArchiveDays", "Control_ArchiveDays")
            tableMapping.ColumnMappings.Add("Control_ArchiveMonths", "Control_ArchiveMonths")
            tableMapping.ColumnMappings.Add("Control_ArchiveYears", "Control_ArchiveYears")
            tableMapping.ColumnMappings.Add("Control_UseModified", "Control_UseModified")
            tableMapping.ColumnMappings.Add("Control_MigrateType", "Control_MigrateType")
            tableMapping.ColumnMappings.Add("Control_DeleteEmpty", "Control_DeleteEmpty")
            tableMapping.ColumnMappings.Add("Control_Utilization", "Control_Utilization")
            tableMapping.ColumnMappings.Add("Control_Archivetext", "Control_Archivetext")
            tableMapping.ColumnMappings.Add("Control_Schedule_Type", "Control_Schedule_Type")
            tableMapping.ColumnMappings.Add("Control_Schedule_Time", "Control_Schedule_Time")
            tableMapping.ColumnMappings.Add("Control_Schedule_Weekly_Days", "Control_Schedule_Weekly_Days")
            tableMapping.ColumnMappings.Add("Control_Schedule_Once_Date", "Control_Schedule_Once_Date")
            tableMapping.ColumnMappings.Add("Control_Schedule_Monthly_DayInst", "Control_Schedule_Monthly_DayInst")
            tableMapping.ColumnMappings.Add("Control_Schedule_Monthly_Day", "Control_Schedule_Monthly_Day")
            tableMapping.ColumnMappings.Add("Control_RunNow", "Control_RunNow")
            tableMapping.ColumnMappings.Add("Control_Notify_Addresses", "Control_Notify_Addresses")
            tableMapping.ColumnMappings.Add("Control_Job_Type", "Control_Job_Type")
            tableMapping.ColumnMappings.Add("Control_TestRun", "Control_TestRun")
            tableMapping.ColumnMappings.Add("Control_ArchiveNoExten", "Control_ArchiveNoExten")
            tableMapping.ColumnMappings.Add("Stats_LastRunResult", "Stats_LastRunResult")
            tableMapping.ColumnMappings.Add("Control_ArchiveAllFiles", "Control_ArchiveAllFiles")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [JOBS_SCHEDULED] WHERE (([Job_Name] = @Original_Job_Name) AND ([Contro"& _ 
                "l_ArchiveDays] = @Original_Control_ArchiveDays) AND ([Control_ArchiveMonths] = @"& _ 
                "Original_Control_ArchiveMonths) AND ([Control_ArchiveYears] = @Original_Control"& _ 
                "_ArchiveYears) AND ([Control_UseModified] = @Original_Control_UseModified) AND ("& _ 
                "[Control_MigrateType] = @Original_Control_MigrateType) AND ([Control_DeleteEmpty"& _ 
                "] = @Original_Control_DeleteEmpty) AND ([Control_Utilization] = @Original_Contro"& _ 
                "l_Utilization) AND ([Control_Archivetext] = @Original_Control_Archivetext) AND ("& _ 
                "[Control_Schedule_Type] = @Original_Control_Schedule_Type) AND ([Control_Schedul"& _ 
                "e_Time] = @Original_Control_Schedule_Time) AND ((@IsNull_Control_Schedule_Weekly"& _ 
                "_Days = 1 AND [Control_Schedule_Weekly_Days] IS NULL) OR ([Control_Schedule_Week"& _ 
                "ly_Days] = @Original_Control_Schedule_Weekly_Days)) AND ((@IsNull_Control_Schedu"& _ 
                "le_Once_Date = 1 AND [Control_Schedule_Once_Date] IS NULL) OR ([Control_Schedule"& _ 
                "_Once_Date] = @Original_Control_Schedule_Once_Date)) AND ((@IsNull_Control_Sched"& _ 
                "ule_Monthly_DayInst = 1 AND [Control_Schedule_Monthly_DayInst] IS NULL) OR ([Con"& _ 
                "trol_Schedule_Monthly_DayInst] = @Original_Control_Schedule_Monthly_DayInst)) AN"& _ 
                "D ((@IsNull_Control_Schedule_Monthly_Day = 1 AND [Control_Schedule_Monthly_Day]"& _ 
                " IS NULL) OR ([Control_Schedule_Monthly_Day] = @Original_Control_Schedule_Monthl"& _ 
                "y_Day)) AND ((@IsNull_Control_RunNow = 1 AND [Control_RunNow] IS NULL) OR ([Cont"& _ 
                "rol_RunNow] = @Original_Control_RunNow)) AND ([Control_Job_Type] = @Original_Con"& _ 
                "trol_Job_Type) AND ([Control_TestRun] = @Original_Control_TestRun) AND ([Control"& _ 
                "_ArchiveNoExten] = @Original_Control_ArchiveNoExten) AND ([Stats_LastRunResult] "& _ 
                "= @Original_Stats_LastRunResult) AND ((@IsNull_Control_ArchiveAllFiles = 1 AND ["& _ 
                "Control_ArchiveAllFiles] IS NULL) OR ([Control_ArchiveAllFiles] = @Original_Cont"& _ 
                "rol_ArchiveAllFiles)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Job_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveDays", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveMonths", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveMonths", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveYears", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveYears", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_UseModified", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_UseModified", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_MigrateType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_MigrateType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_DeleteEmpty", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_DeleteEmpty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Utilization", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Utilization", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Archivetext", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Archivetext", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Time", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Time", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Weekly_Days", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Weekly_Days", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Weekly_Days", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Weekly_Days", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Once_Date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Once_Date", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Once_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Once_Date", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Monthly_DayInst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_DayInst", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Monthly_DayInst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_DayInst", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Monthly_Day", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_Day", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Monthly_Day", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_Day", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_RunNow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_RunNow", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_RunNow", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_RunNow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Job_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Job_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_TestRun", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_TestRun", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveNoExten", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveNoExten", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stats_LastRunResult", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stats_LastRunResult", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_ArchiveAllFiles", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveAllFiles", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveAllFiles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveAllFiles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [JOBS_SCHEDULED] ([Job_Name], [Job_Sources], [Job_Destinations], [Job_"& _ 
                "ArchiveLocation], [Control_ArchiveDays], [Control_ArchiveMonths], [Control_Archi"& _ 
                "veYears], [Control_UseModified], [Control_MigrateType], [Control_DeleteEmpty], ["& _ 
                "Control_Utilization], [Control_Archivetext], [Control_Schedule_Type], [Control_S"& _ 
                "chedule_Time], [Control_Schedule_Weekly_Days], [Control_Schedule_Once_Date], [C"& _ 
                "ontrol_Schedule_Monthly_DayInst], [Control_Schedule_Monthly_Day], [Control_RunN"& _ 
                "ow], [Control_Notify_Addresses], [Control_Job_Type], [Control_TestRun], [Control"& _ 
                "_ArchiveNoExten], [Stats_LastRunResult], [Control_ArchiveAllFiles]) VALUES (@Job"& _ 
                "_Name, @Job_Sources, @Job_Destinations, @Job_ArchiveLocation, @Control_ArchiveDa"& _ 
                "ys, @Control_ArchiveMonths, @Control_ArchiveYears, @Control_UseModified, @Contro"& _ 
                "l_MigrateType, @Control_DeleteEmpty, @Control_Utilization, @Control_Archivetext,"& _ 
                " @Control_Schedule_Type, @Control_Schedule_Time, @Control_Schedule_Weekly_Days, "& _ 
                "@Control_Schedule_Once_Date, @Control_Schedule_Monthly_DayInst, @Control_Schedul"& _ 
                "e_Monthly_Day, @Control_RunNow, @Control_Notify_Addresses, @Control_Job_Type, @C"& _ 
                "ontrol_TestRun, @Control_ArchiveNoExten, @Stats_LastRunResult, @Control_ArchiveA"& _ 
                "llFiles);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Job_Name, Job_Sources, Job_Destinations, Job_ArchiveLocati"& _ 
                "on, Control_ArchiveDays, Control_ArchiveMonths, Control_ArchiveYears, Control_Us"& _ 
                "eModified, Control_MigrateType, Control_DeleteEmpty, Control_Utilization, Contro"& _ 
                "l_Archivetext, Control_Schedule_Type, Control_Schedule_Time, Control_Schedule_We"& _ 
                "ekly_Days, Control_Schedule_Once_Date, Control_Schedule_Monthly_DayInst, Control"& _ 
                "_Schedule_Monthly_Day, Control_RunNow, Control_Notify_Addresses, Control_Job_Typ"& _ 
                "e, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult, Control_ArchiveA"& _ 
                "llFiles FROM JOBS_SCHEDULED WHERE (Job_Name = @Job_Name)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_Sources", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Sources", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_Destinations", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Destinations", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_ArchiveLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_ArchiveLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveDays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveMonths", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveMonths", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveYears", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveYears", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_UseModified", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_UseModified", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_MigrateType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_MigrateType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_DeleteEmpty", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_DeleteEmpty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Utilization", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Utilization", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Archivetext", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Archivetext", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Time", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Weekly_Days", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Weekly_Days", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Once_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Once_Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Monthly_DayInst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_DayInst", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Monthly_Day", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_Day", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_RunNow", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_RunNow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Notify_Addresses", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Notify_Addresses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Job_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Job_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_TestRun", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_TestRun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveNoExten", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveNoExten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stats_LastRunResult", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stats_LastRunResult", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveAllFiles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveAllFiles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [JOBS_SCHEDULED] SET [Job_Name] = @Job_Name, [Job_Sources] = @Job_Sources, "& _ 
                "[Job_Destinations] = @Job_Destinations, [Job_ArchiveLocation] = @Job_ArchiveLocat"& _ 
                "ion, [Control_ArchiveDays] = @Control_ArchiveDays, [Control_ArchiveMonths] = @Co"& _ 
                "ntrol_ArchiveMonths, [Control_ArchiveYears] = @Control_ArchiveYears, [Control_Us"& _ 
                "eModified] = @Control_UseModified, [Control_MigrateType] = @Control_MigrateType,"& _ 
                " [Control_DeleteEmpty] = @Control_DeleteEmpty, [Control_Utilization] = @Control_"& _ 
                "Utilization, [Control_Archivetext] = @Control_Archivetext, [Control_Schedule_Typ"& _ 
                "e] = @Control_Schedule_Type, [Control_Schedule_Time] = @Control_Schedule_Time, [C"& _ 
                "ontrol_Schedule_Weekly_Days] = @Control_Schedule_Weekly_Days, [Control_Schedule_"& _ 
                "Once_Date] = @Control_Schedule_Once_Date, [Control_Schedule_Monthly_DayInst] = @"& _ 
                "Control_Schedule_Monthly_DayInst, [Control_Schedule_Monthly_Day] = @Control_Sche"& _ 
                "dule_Monthly_Day, [Control_RunNow] = @Control_RunNow, [Control_Notify_Addresses]"& _ 
                " = @Control_Notify_Addresses, [Control_Job_Type] = @Control_Job_Type, [Control_T"& _ 
                "estRun] = @Control_TestRun, [Control_ArchiveNoExten] = @Control_ArchiveNoExten, ["& _ 
                "Stats_LastRunResult] = @Stats_LastRunResult, [Control_ArchiveAllFiles] = @Contro"& _ 
                "l_ArchiveAllFiles WHERE (([Job_Name] = @Original_Job_Name) AND ([Control_Archive"& _ 
                "Days] = @Original_Control_ArchiveDays) AND ([Control_ArchiveMonths] = @Original_"& _ 
                "Control_ArchiveMonths) AND ([Control_ArchiveYears] = @Original_Control_ArchiveYe"& _ 
                "ars) AND ([Control_UseModified] = @Original_Control_UseModified) AND ([Control_M"& _ 
                "igrateType] = @Original_Control_MigrateType) AND ([Control_DeleteEmpty] = @Origi"& _ 
                "nal_Control_DeleteEmpty) AND ([Control_Utilization] = @Original_Control_Utilizat"& _ 
                "ion) AND ([Control_Archivetext] = @Original_Control_Archivetext) AND ([Control_S"& _ 
                "chedule_Type] = @Original_Control_Schedule_Type) AND ([Control_Schedule_Time] = "& _ 
                "@Original_Control_Schedule_Time) AND ((@IsNull_Control_Schedule_Weekly_Days = 1 "& _ 
                "AND [Control_Schedule_Weekly_Days] IS NULL) OR ([Control_Schedule_Weekly_Days] ="& _ 
                " @Original_Control_Schedule_Weekly_Days)) AND ((@IsNull_Control_Schedule_Once_Da"& _ 
                "te = 1 AND [Control_Schedule_Once_Date] IS NULL) OR ([Control_Schedule_Once_Date"& _ 
                "] = @Original_Control_Schedule_Once_Date)) AND ((@IsNull_Control_Schedule_Monthl"& _ 
                "y_DayInst = 1 AND [Control_Schedule_Monthly_DayInst] IS NULL) OR ([Control_Sched"& _ 
                "ule_Monthly_DayInst] = @Original_Control_Schedule_Monthly_DayInst)) AND ((@IsNul"& _ 
                "l_Control_Schedule_Monthly_Day = 1 AND [Control_Schedule_Monthly_Day] IS NULL) O"& _ 
                "R ([Control_Schedule_Monthly_Day] = @Original_Control_Schedule_Monthly_Day)) AND"& _ 
                " ((@IsNull_Control_RunNow = 1 AND [Control_RunNow] IS NULL) OR ([Control_RunNow]"& _ 
                " = @Original_Control_RunNow)) AND ([Control_Job_Type] = @Original_Control_Job_Ty"& _ 
                "pe) AND ([Control_TestRun] = @Original_Control_TestRun) AND ([Control_ArchiveNoE"& _ 
                "xten] = @Original_Control_ArchiveNoExten) AND ([Stats_LastRunResult] = @Original"& _ 
                "_Stats_LastRunResult) AND ((@IsNull_Control_ArchiveAllFiles = 1 AND [Control_Arc"& _ 
                "hiveAllFiles] IS NULL) OR ([Control_ArchiveAllFiles] = @Original_Control_Archive"& _ 
                "AllFiles)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Job_Name, Job_Sources, Job_Destinations, Job_Archi"& _ 
                "veLocation, Control_ArchiveDays, Control_ArchiveMonths, Control_ArchiveYears, Co"& _ 
                "ntrol_UseModified, Control_MigrateType, Control_DeleteEmpty, Control_Utilization"& _ 
                ", Control_Archivetext, Control_Schedule_Type, Control_Schedule_Time, Control_Sch"& _ 
                "edule_Weekly_Days, Control_Schedule_Once_Date, Control_Schedule_Monthly_DayInst,"& _ 
                " Control_Schedule_Monthly_Day, Control_RunNow, Control_Notify_Addresses, Control"& _ 
                "_Job_Type, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult, Control_"& _ 
                "ArchiveAllFiles FROM JOBS_SCHEDULED WHERE (Job_Name = @Job_Name)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_Sources", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Sources", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_Destinations", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Destinations", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Job_ArchiveLocation", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_ArchiveLocation", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveDays", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveMonths", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveMonths", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveYears", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveYears", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_UseModified", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_UseModified", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_MigrateType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_MigrateType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_DeleteEmpty", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_DeleteEmpty", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Utilization", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Utilization", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Archivetext", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Archivetext", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Time", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Time", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Weekly_Days", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Weekly_Days", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Once_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Once_Date", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Monthly_DayInst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_DayInst", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Schedule_Monthly_Day", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_Day", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_RunNow", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_RunNow", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Notify_Addresses", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Notify_Addresses", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Job_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Job_Type", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_TestRun", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_TestRun", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveNoExten", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveNoExten", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stats_LastRunResult", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stats_LastRunResult", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_ArchiveAllFiles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveAllFiles", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Job_Name", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Job_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveDays", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveDays", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveMonths", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveMonths", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveYears", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveYears", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_UseModified", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_UseModified", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_MigrateType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_MigrateType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_DeleteEmpty", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_DeleteEmpty", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Utilization", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Utilization", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Archivetext", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Archivetext", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Time", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Time", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Weekly_Days", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Weekly_Days", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Weekly_Days", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Weekly_Days", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Once_Date", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Once_Date", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Once_Date", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Once_Date", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Monthly_DayInst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_DayInst", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Monthly_DayInst", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_DayInst", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_Schedule_Monthly_Day", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_Day", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Schedule_Monthly_Day", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Schedule_Monthly_Day", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_RunNow", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_RunNow", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_RunNow", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_RunNow", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Job_Type", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Job_Type", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_TestRun", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_TestRun", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveNoExten", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveNoExten", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stats_LastRunResult", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Stats_LastRunResult", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Control_ArchiveAllFiles", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveAllFiles", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_ArchiveAllFiles", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_ArchiveAllFiles", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.AMDBv3ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Job_Name, Job_Sources, Job_Destinations, Job_ArchiveLocation, Co"& _ 
                "ntrol_ArchiveDays, Control_ArchiveMonths, Control_ArchiveYears, Control_UseModi"& _ 
                "fied, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Control_MigrateType, Control_DeleteEmpty, C"& _ 
                "ontrol_Utilization, Control_Archivetext, Control_Schedule_Type, Control_Schedule"& _ 
                "_Time, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Control_Schedule_Weekly_Days, Control_Sche"& _ 
                "dule_Once_Date, Control_Schedule_Monthly_DayInst, Control_Schedule_Monthly_Day, "& _ 
                "Control_RunNow, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Control_Notify_Addresses, Control_Job_Typ"& _ 
                "e, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult, Control_ArchiveA"& _ 
                "llFiles"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            JOBS_SCHEDULED"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AMDBv3DataSet.JOBS_SCHEDULEDDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AMDBv3DataSet.JOBS_SCHEDULEDDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AMDBv3DataSet.JOBS_SCHEDULEDDataTable = New AMDBv3DataSet.JOBS_SCHEDULEDDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AMDBv3DataSet.JOBS_SCHEDULEDDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AMDBv3DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "JOBS_SCHEDULED")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Job_Name As String,  _
                    ByVal Original_Control_ArchiveDays As Integer,  _
                    ByVal Original_Control_ArchiveMonths As Integer,  _
                    ByVal Original_Control_ArchiveYears As Integer,  _
                    ByVal Original_Control_UseModified As Boolean,  _
                    ByVal Original_Control_MigrateType As Integer,  _
                    ByVal Original_Control_DeleteEmpty As Boolean,  _
                    ByVal Original_Control_Utilization As Integer,  _
                    ByVal Original_Control_Archivetext As String,  _
                    ByVal Original_Control_Schedule_Type As Integer,  _
                    ByVal Original_Control_Schedule_Time As Date,  _
                    ByVal Original_Control_Schedule_Weekly_Days As String,  _
                    ByVal Original_Control_Schedule_Once_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Control_Schedule_Monthly_DayInst As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Control_Schedule_Monthly_Day As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Control_RunNow As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Control_Job_Type As Integer,  _
                    ByVal Original_Control_TestRun As Boolean,  _
                    ByVal Original_Control_ArchiveNoExten As Boolean,  _
                    ByVal Original_Stats_LastRunResult As Integer,  _
                    ByVal Original_Control_ArchiveAllFiles As Global.System.Nullable(Of Boolean)) As Integer
            If (Original_Job_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Job_Name")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Job_Name,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Control_ArchiveDays,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Control_ArchiveMonths,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Control_ArchiveYears,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Control_UseModified,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Control_MigrateType,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Control_DeleteEmpty,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Control_Utilization,Integer)
            If (Original_Control_Archivetext Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Control_Archivetext")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Control_Archivetext,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Control_Schedule_Type,Integer)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Control_Schedule_Time,Date)
            If (Original_Control_Schedule_Weekly_Days Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Control_Schedule_Weekly_Days,String)
            End If
            If (Original_Control_Schedule_Once_Date.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Control_Schedule_Once_Date.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Control_Schedule_Monthly_DayInst.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Control_Schedule_Monthly_DayInst.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_Control_Schedule_Monthly_Day.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Control_Schedule_Monthly_Day.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_Control_RunNow.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Control_RunNow.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Control_Job_Type,Integer)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Control_TestRun,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Control_ArchiveNoExten,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Stats_LastRunResult,Integer)
            If (Original_Control_ArchiveAllFiles.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Control_ArchiveAllFiles.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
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
                    ByVal Control_Schedule_Once_Date As Global.System.Nullable(Of Date),  _
                    ByVal Control_Schedule_Monthly_DayInst As Global.System.Nullable(Of Integer),  _
                    ByVal Control_Schedule_Monthly_Day As Global.System.Nullable(Of Integer),  _
                    ByVal Control_RunNow As Global.System.Nullable(Of Boolean),  _
                    ByVal Control_Notify_Addresses As String,  _
                    ByVal Control_Job_Type As Integer,  _
                    ByVal Control_TestRun As Boolean,  _
                    ByVal Control_ArchiveNoExten As Boolean,  _
                    ByVal Stats_LastRunResult As Integer,  _
                    ByVal Control_ArchiveAllFiles As Global.System.Nullable(Of Boolean)) As Integer
            If (Job_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_Name")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Job_Name,String)
            End If
            If (Job_Sources Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_Sources")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Job_Sources,String)
            End If
            If (Job_Destinations Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_Destinations")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Job_Destinations,String)
            End If
            If (Job_ArchiveLocation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_ArchiveLocation")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Job_ArchiveLocation,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Control_ArchiveDays,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Control_ArchiveMonths,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Control_ArchiveYears,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Control_UseModified,Boolean)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Control_MigrateType,Integer)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Control_DeleteEmpty,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Control_Utilization,Integer)
            If (Control_Archivetext Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Control_Archivetext")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Control_Archivetext,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Control_Schedule_Type,Integer)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Control_Schedule_Time,Date)
            If (Control_Schedule_Weekly_Days Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Control_Schedule_Weekly_Days,String)
            End If
            If (Control_Schedule_Once_Date.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Control_Schedule_Once_Date.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Control_Schedule_Monthly_DayInst.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Control_Schedule_Monthly_DayInst.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Control_Schedule_Monthly_Day.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Control_Schedule_Monthly_Day.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Control_RunNow.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Control_RunNow.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Control_Notify_Addresses Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Control_Notify_Addresses,String)
            End If
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Control_Job_Type,Integer)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Control_TestRun,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Control_ArchiveNoExten,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Stats_LastRunResult,Integer)
            If (Control_ArchiveAllFiles.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Control_ArchiveAllFiles.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Control_Schedule_Once_Date As Global.System.Nullable(Of Date),  _
                    ByVal Control_Schedule_Monthly_DayInst As Global.System.Nullable(Of Integer),  _
                    ByVal Control_Schedule_Monthly_Day As Global.System.Nullable(Of Integer),  _
                    ByVal Control_RunNow As Global.System.Nullable(Of Boolean),  _
                    ByVal Control_Notify_Addresses As String,  _
                    ByVal Control_Job_Type As Integer,  _
                    ByVal Control_TestRun As Boolean,  _
                    ByVal Control_ArchiveNoExten As Boolean,  _
                    ByVal Stats_LastRunResult As Integer,  _
                    ByVal Control_ArchiveAllFiles As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Job_Name As String,  _
                    ByVal Original_Control_ArchiveDays As Integer,  _
                    ByVal Original_Control_ArchiveMonths As Integer,  _
                    ByVal Original_Control_ArchiveYears As Integer,  _
                    ByVal Original_Control_UseModified As Boolean,  _
                    ByVal Original_Control_MigrateType As Integer,  _
                    ByVal Original_Control_DeleteEmpty As Boolean,  _
                    ByVal Original_Control_Utilization As Integer,  _
                    ByVal Original_Control_Archivetext As String,  _
                    ByVal Original_Control_Schedule_Type As Integer,  _
                    ByVal Original_Control_Schedule_Time As Date,  _
                    ByVal Original_Control_Schedule_Weekly_Days As String,  _
                    ByVal Original_Control_Schedule_Once_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Control_Schedule_Monthly_DayInst As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Control_Schedule_Monthly_Day As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Control_RunNow As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Control_Job_Type As Integer,  _
                    ByVal Original_Control_TestRun As Boolean,  _
                    ByVal Original_Control_ArchiveNoExten As Boolean,  _
                    ByVal Original_Stats_LastRunResult As Integer,  _
                    ByVal Original_Control_ArchiveAllFiles As Global.System.Nullable(Of Boolean)) As Integer
            If (Job_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Job_Name,String)
            End If
            If (Job_Sources Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_Sources")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Job_Sources,String)
            End If
            If (Job_Destinations Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_Destinations")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Job_Destinations,String)
            End If
            If (Job_ArchiveLocation Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Job_ArchiveLocation")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Job_ArchiveLocation,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Control_ArchiveDays,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Control_ArchiveMonths,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Control_ArchiveYears,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Control_UseModified,Boolean)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Control_MigrateType,Integer)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Control_DeleteEmpty,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Control_Utilization,Integer)
            If (Control_Archivetext Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Control_Archivetext")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Control_Archivetext,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Control_Schedule_Type,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Control_Schedule_Time,Date)
            If (Control_Schedule_Weekly_Days Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Control_Schedule_Weekly_Days,String)
            End If
            If (Control_Schedule_Once_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Control_Schedule_Once_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Control_Schedule_Monthly_DayInst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Control_Schedule_Monthly_DayInst.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Control_Schedule_Monthly_Day.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Control_Schedule_Monthly_Day.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Control_RunNow.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Control_RunNow.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Control_Notify_Addresses Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Control_Notify_Addresses,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Control_Job_Type,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Control_TestRun,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Control_ArchiveNoExten,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Stats_LastRunResult,Integer)
            If (Control_ArchiveAllFiles.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Control_ArchiveAllFiles.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_Job_Name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Job_Name")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Job_Name,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Control_ArchiveDays,Integer)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Control_ArchiveMonths,Integer)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Control_ArchiveYears,Integer)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Control_UseModified,Boolean)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Control_MigrateType,Integer)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Control_DeleteEmpty,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Control_Utilization,Integer)
            If (Original_Control_Archivetext Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Control_Archivetext")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Control_Archivetext,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Control_Schedule_Type,Integer)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Control_Schedule_Time,Date)
            If (Original_Control_Schedule_Weekly_Days Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Control_Schedule_Weekly_Days,String)
            End If
            If (Original_Control_Schedule_Once_Date.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Control_Schedule_Once_Date.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_Control_Schedule_Monthly_DayInst.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Control_Schedule_Monthly_DayInst.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_Control_Schedule_Monthly_Day.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Control_Schedule_Monthly_Day.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_Control_RunNow.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Control_RunNow.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Control_Job_Type,Integer)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Control_TestRun,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Control_ArchiveNoExten,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Stats_LastRunResult,Integer)
            If (Original_Control_ArchiveAllFiles.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Control_ArchiveAllFiles.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Control_Schedule_Once_Date As Global.System.Nullable(Of Date),  _
                    ByVal Control_Schedule_Monthly_DayInst As Global.System.Nullable(Of Integer),  _
                    ByVal Control_Schedule_Monthly_Day As Global.System.Nullable(Of Integer),  _
                    ByVal Control_RunNow As Global.System.Nullable(Of Boolean),  _
                    ByVal Control_Notify_Addresses As String,  _
                    ByVal Control_Job_Type As Integer,  _
                    ByVal Control_TestRun As Boolean,  _
                    ByVal Control_ArchiveNoExten As Boolean,  _
                    ByVal Stats_LastRunResult As Integer,  _
                    ByVal Control_ArchiveAllFiles As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Job_Name As String,  _
                    ByVal Original_Control_ArchiveDays As Integer,  _
                    ByVal Original_Control_ArchiveMonths As Integer,  _
                    ByVal Original_Control_ArchiveYears As Integer,  _
                    ByVal Original_Control_UseModified As Boolean,  _
                    ByVal Original_Control_MigrateType As Integer,  _
                    ByVal Original_Control_DeleteEmpty As Boolean,  _
                    ByVal Original_Control_Utilization As Integer,  _
                    ByVal Original_Control_Archivetext As String,  _
                    ByVal Original_Control_Schedule_Type As Integer,  _
                    ByVal Original_Control_Schedule_Time As Date,  _
                    ByVal Original_Control_Schedule_Weekly_Days As String,  _
                    ByVal Original_Control_Schedule_Once_Date As Global.System.Nullable(Of Date),  _
                    ByVal Original_Control_Schedule_Monthly_DayInst As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Control_Schedule_Monthly_Day As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Control_RunNow As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_Control_Job_Type As Integer,  _
                    ByVal Original_Control_TestRun As Boolean,  _
                    ByVal Original_Control_ArchiveNoExten As Boolean,  _
                    ByVal Original_Stats_LastRunResult As Integer,  _
                    ByVal Original_Control_ArchiveAllFiles As Global.System.Nullable(Of Boolean)) As Integer
            Return Me.Update(Original_Job_Name, Job_Sources, Job_Destinations, Job_ArchiveLocation, Control_ArchiveDays, Control_ArchiveMonths, Control_ArchiveYears, Control_UseModified, Control_MigrateType, Control_DeleteEmpty, Control_Utilization, Control_Archivetext, Control_Schedule_Type, Control_Schedule_Time, Control_Schedule_Weekly_Days, Control_Schedule_Once_Date, Control_Schedule_Monthly_DayInst, Control_Schedule_Monthly_Day, Control_RunNow, Control_Notify_Addresses, Control_Job_Type, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult, Control_ArchiveAllFiles, Original_Job_Name, Original_Control_ArchiveDays, Original_Control_ArchiveMonths, Original_Control_ArchiveYears, Original_Control_UseModified, Original_Control_MigrateType, Original_Control_DeleteEmpty, Original_Control_Utilization, Original_Control_Archivetext, Original_Control_Schedule_Type, Original_Control_Schedule_Time, Original_Control_Schedule_Weekly_Days, Original_Control_Schedule_Once_Date, Original_Control_Schedule_Monthly_DayInst, Original_Control_Schedule_Monthly_Day, Original_Control_RunNow, Original_Control_Job_Type, Original_Control_TestRun, Original_Control_ArchiveNoExten, Original_Stats_LastRunResult, Original_Control_ArchiveAllFiles)
        End Function
    End Class
    
End Namespace
