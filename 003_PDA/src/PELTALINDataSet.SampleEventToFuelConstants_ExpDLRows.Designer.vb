Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SampleAttributeCodeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleAttributeCode_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableSampleAttributeCode.SampleAttributeCode_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAttributeCode_Text' in table 'SampleAttributeCode' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleAttributeCode.SampleAttributeCode_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleAttributeCode_Active() As Boolean
            Get
                Return CType(Me(Me.tableSampleAttributeCode.SampleAttributeCode_ActiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableSampleAttributeCode.SampleAttributeCode_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleAttributeCode_Order() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSampleAttributeCode.SampleAttributeCode_OrderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAttributeCode_Order' in table 'SampleAttributeCode' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleAttributeCode.SampleAttributeCode_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleAttributeCode_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableSampleAttributeCode.SampleAttributeCode_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAttributeCode_Description' in table 'SampleAttributeCode'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleAttributeCode.SampleAttributeCode_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleAttributeRow() As SampleAttributeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SampleAttribute_SampleAttributeCode_FK1")),SampleAttributeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("SampleAttribute_SampleAttributeCode_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleAttributeCode_CodeNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttributeCode.SampleAttributeCode_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleAttributeCode_CodeNull()
            Me(Me.tableSampleAttributeCode.SampleAttributeCode_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleAttributeCode_TextNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttributeCode.SampleAttributeCode_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleAttributeCode_TextNull()
            Me(Me.tableSampleAttributeCode.SampleAttributeCode_TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleAttributeCode_OrderNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttributeCode.SampleAttributeCode_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleAttributeCode_OrderNull()
            Me(Me.tableSampleAttributeCode.SampleAttributeCode_OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleAttributeCode_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttributeCode.SampleAttributeCode_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleAttributeCode_DescriptionNull()
            Me(Me.tableSampleAttributeCode.SampleAttributeCode_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SampleEventRow
        Inherits Global.System.Data.DataRow
        
        Private tableSampleEvent As SampleEventDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSampleEvent = CType(Me.Table,SampleEventDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSampleEvent.SampleEvent_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_Plot_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSampleEvent.SampleEvent_Plot_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_Plot_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_Date() As Date
            Get
                Return CType(Me(Me.tableSampleEvent.SampleEvent_DateColumn),Date)
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_Who() As String
            Get
                Try 
                    Return CType(Me(Me.tableSampleEvent.SampleEvent_WhoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleEvent_Who' in table 'SampleEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_WhoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableSampleEvent.SampleEvent_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleEvent_Comment' in table 'SampleEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_UV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSampleEvent.SampleEvent_UV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleEvent_UV1' in table 'SampleEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_UV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_UV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSampleEvent.SampleEvent_UV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleEvent_UV2' in table 'SampleEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_UV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEvent_UV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSampleEvent.SampleEvent_UV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleEvent_UV3' in table 'SampleEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSampleEvent.SampleEvent_UV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlotRow() As MacroPlotRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MacroPlot_SampleEvent_FK")),MacroPlotRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MacroPlot_SampleEvent_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleEvent_WhoNull() As Boolean
            Return Me.IsNull(Me.tableSampleEvent.SampleEvent_WhoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleEvent_WhoNull()
            Me(Me.tableSampleEvent.SampleEvent_WhoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleEvent_CommentNull() As Boolean
            Return Me.IsNull(Me.tableSampleEvent.SampleEvent_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleEvent_CommentNull()
            Me(Me.tableSampleEvent.SampleEvent_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleEvent_UV1Null() As Boolean
            Return Me.IsNull(Me.tableSampleEvent.SampleEvent_UV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleEvent_UV1Null()
            Me(Me.tableSampleEvent.SampleEvent_UV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleEvent_UV2Null() As Boolean
            Return Me.IsNull(Me.tableSampleEvent.SampleEvent_UV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleEvent_UV2Null()
            Me(Me.tableSampleEvent.SampleEvent_UV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleEvent_UV3Null() As Boolean
            Return Me.IsNull(Me.tableSampleEvent.SampleEvent_UV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleEvent_UV3Null()
            Me(Me.tableSampleEvent.SampleEvent_UV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_MonitoringStatus_SampleEventRows() As MM_MonitoringStatus_SampleEventRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("SampleEvent_MM_MonitoringStatus_SampleEvent_FK")),MM_MonitoringStatus_SampleEventRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_SampleEvent_ProtocolRows() As MM_SampleEvent_ProtocolRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("SampleEvent_MM_SampleEvent_Protocol_FK")),MM_SampleEvent_ProtocolRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Schema_VersionRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchema_Version As Schema_VersionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchema_Version = CType(Me.Table,Schema_VersionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schema_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableSchema_Version.Schema_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableSchema_Version.Schema_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schema_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchema_Version.Schema_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schema_Name' in table 'Schema_Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchema_Version.Schema_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schema_Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchema_Version.Schema_VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schema_Version' in table 'Schema_Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchema_Version.Schema_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchema_NameNull() As Boolean
            Return Me.IsNull(Me.tableSchema_Version.Schema_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchema_NameNull()
            Me(Me.tableSchema_Version.Schema_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchema_VersionNull() As Boolean
            Return Me.IsNull(Me.tableSchema_Version.Schema_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchema_VersionNull()
            Me(Me.tableSchema_Version.Schema_VersionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FuelConstants_DLRow
        Inherits Global.System.Data.DataRow
        
        Private tableFuelConstants_DL As FuelConstants_DLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFuelConstants_DL = CType(Me.Table,FuelConstants_DLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DLFuConSt() As String
            Get
                Return CType(Me(Me.tableFuelConstants_DL.DLFuConStColumn),String)
            End Get
            Set
                Me(Me.tableFuelConstants_DL.DLFuConStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LittBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_DL.LittBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_DL.LittBDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DuffBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_DL.DuffBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_DL.DuffBDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FuelConstants_CWDRow
        Inherits Global.System.Data.DataRow
        
        Private tableFuelConstants_CWD As FuelConstants_CWDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFuelConstants_CWD = CType(Me.Table,FuelConstants_CWDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CWDFuConSt() As String
            Get
                Return CType(Me(Me.tableFuelConstants_CWD.CWDFuConStColumn),String)
            End Get
            Set
                Me(Me.tableFuelConstants_CWD.CWDFuConStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGTh1() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_CWD.SGTh1Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_CWD.SGTh1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGTh2() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_CWD.SGTh2Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_CWD.SGTh2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGTh3() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_CWD.SGTh3Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_CWD.SGTh3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGTh4() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_CWD.SGTh4Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_CWD.SGTh4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SGTh5() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_CWD.SGTh5Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_CWD.SGTh5Column) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FuelConstants_ExpDLRow
        Inherits Global.System.Data.DataRow
        
        Private tableFuelConstants_ExpDL As FuelConstants_ExpDLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFuelConstants_ExpDL = CType(Me.Table,FuelConstants_ExpDLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExpDLFuConSt() As String
            Get
                Return CType(Me(Me.tableFuelConstants_ExpDL.ExpDLFuConStColumn),String)
            End Get
            Set
                Me(Me.tableFuelConstants_ExpDL.ExpDLFuConStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LittBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_ExpDL.LittBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_ExpDL.LittBDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LiveMossBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_ExpDL.LiveMossBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_ExpDL.LiveMossBDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeadMossBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_ExpDL.DeadMossBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_ExpDL.DeadMossBDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpperDuffBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_ExpDL.UpperDuffBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_ExpDL.UpperDuffBDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LowerDuffBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_ExpDL.LowerDuffBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_ExpDL.LowerDuffBDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LichenBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_ExpDL.LichenBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_ExpDL.LichenBDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class SpeciesPickListRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SpeciesPickListRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SpeciesPickListRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SpeciesPickListRow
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
    '''Row event argument class
    '''</summary>
    Public Class AuxSpeciesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AuxSpeciesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AuxSpeciesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AuxSpeciesRow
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
    '''Row event argument class
    '''</summary>
    Public Class CandidatePlotRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CandidatePlotRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CandidatePlotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CandidatePlotRow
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
    '''Row event argument class
    '''</summary>
    Public Class FuelConstants_FWDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FuelConstants_FWDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FuelConstants_FWDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FuelConstants_FWDRow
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
    '''Row event argument class
    '''</summary>
    Public Class FuelConstants_VegRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FuelConstants_VegRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FuelConstants_VegRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FuelConstants_VegRow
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
    '''Row event argument class
    '''</summary>
    Public Class LocalSpeciesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LocalSpeciesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LocalSpeciesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LocalSpeciesRow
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
    '''Row event argument class
    '''</summary>
    Public Class LU_ContactRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LU_ContactRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LU_ContactRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LU_ContactRow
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
    '''Row event argument class
    '''</summary>
    Public Class LU_DataLevelRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LU_DataLevelRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LU_DataLevelRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LU_DataLevelRow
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
    '''Row event argument class
    '''</summary>
    Public Class LU_DataTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LU_DataTypeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LU_DataTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LU_DataTypeRow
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
    '''Row event argument class
    '''</summary>
    Public Class LU_LifeCycleRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LU_LifeCycleRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LU_LifeCycleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LU_LifeCycleRow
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
    '''Row event argument class
    '''</summary>
    Partial Public Class LU_LifeFormRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LU_LifeFormRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
