Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MacroPlotRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_DateIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_DateInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_DateIn' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_DateInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_DateOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_DateOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_DateOut' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_DateOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Elevation() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_ElevationColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Elevation' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_ElevationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Azimuth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_AzimuthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Azimuth' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_AzimuthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Aspect() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_AspectColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Aspect' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_AspectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_SlopeHill() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_SlopeHillColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_SlopeHill' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_SlopeHillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_SlopeTransect() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_SlopeTransectColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_SlopeTransect' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_SlopeTransectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_StartPoint() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_StartPointColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_StartPoint' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_StartPointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Directions() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_DirectionsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Directions' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_DirectionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Comment' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV1' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV2' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV3' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV4' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV5() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV5' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV6() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV6' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV7() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV7' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UV8() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UV8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UV8' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UV8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_PurposeNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_PurposeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_PurposeNull()
            Me(Me.tableMacroPlot.MacroPlot_PurposeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_LocatedByNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_LocatedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_LocatedByNull()
            Me(Me.tableMacroPlot.MacroPlot_LocatedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_TypeNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_TypeNull()
            Me(Me.tableMacroPlot.MacroPlot_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_DD_LatNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_DD_LatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_DD_LatNull()
            Me(Me.tableMacroPlot.MacroPlot_DD_LatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_DD_LongNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_DD_LongColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_DD_LongNull()
            Me(Me.tableMacroPlot.MacroPlot_DD_LongColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UTM_XNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UTM_XColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UTM_XNull()
            Me(Me.tableMacroPlot.MacroPlot_UTM_XColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UTM_YNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UTM_YColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UTM_YNull()
            Me(Me.tableMacroPlot.MacroPlot_UTM_YColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UTMzoneNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UTMzoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UTMzoneNull()
            Me(Me.tableMacroPlot.MacroPlot_UTMzoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_PDOPNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_PDOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_PDOPNull()
            Me(Me.tableMacroPlot.MacroPlot_PDOPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_PrecisionNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_PrecisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_PrecisionNull()
            Me(Me.tableMacroPlot.MacroPlot_PrecisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_DateInNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_DateInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_DateInNull()
            Me(Me.tableMacroPlot.MacroPlot_DateInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_DateOutNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_DateOutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_DateOutNull()
            Me(Me.tableMacroPlot.MacroPlot_DateOutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_ElevationNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_ElevationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_ElevationNull()
            Me(Me.tableMacroPlot.MacroPlot_ElevationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_AzimuthNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_AzimuthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_AzimuthNull()
            Me(Me.tableMacroPlot.MacroPlot_AzimuthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_AspectNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_AspectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_AspectNull()
            Me(Me.tableMacroPlot.MacroPlot_AspectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_SlopeHillNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_SlopeHillColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_SlopeHillNull()
            Me(Me.tableMacroPlot.MacroPlot_SlopeHillColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_SlopeTransectNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_SlopeTransectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_SlopeTransectNull()
            Me(Me.tableMacroPlot.MacroPlot_SlopeTransectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_StartPointNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_StartPointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_StartPointNull()
            Me(Me.tableMacroPlot.MacroPlot_StartPointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_DirectionsNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_DirectionsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_DirectionsNull()
            Me(Me.tableMacroPlot.MacroPlot_DirectionsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_CommentNull() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_CommentNull()
            Me(Me.tableMacroPlot.MacroPlot_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV1Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV1Null()
            Me(Me.tableMacroPlot.MacroPlot_UV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV2Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV2Null()
            Me(Me.tableMacroPlot.MacroPlot_UV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV3Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV3Null()
            Me(Me.tableMacroPlot.MacroPlot_UV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV4Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV4Null()
            Me(Me.tableMacroPlot.MacroPlot_UV4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV5Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV5Null()
            Me(Me.tableMacroPlot.MacroPlot_UV5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV6Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV6Null()
            Me(Me.tableMacroPlot.MacroPlot_UV6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV7Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV7Null()
            Me(Me.tableMacroPlot.MacroPlot_UV7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMacroPlot_UV8Null() As Boolean
            Return Me.IsNull(Me.tableMacroPlot.MacroPlot_UV8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMacroPlot_UV8Null()
            Me(Me.tableMacroPlot.MacroPlot_UV8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_ProjectUnit_MacroPlotRows() As MM_ProjectUnit_MacroPlotRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MacroPlot_MM_ProjectUnit_MacroPlot_FK")),MM_ProjectUnit_MacroPlotRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSampleEventRows() As SampleEventRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MacroPlot_SampleEvent_FK")),SampleEventRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MasterSpeciesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMasterSpecies As MasterSpeciesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterSpecies = CType(Me.Table,MasterSpeciesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMasterSpecies.MasterSpecies_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_PLANTS_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMasterSpecies.MasterSpecies_PLANTS_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_PLANTS_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_SymbolKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_SymbolKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_SymbolKey' in table 'MasterSpecies' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_SymbolKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_Synonym_SymbolKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_Synonym_SymbolKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_Synonym_SymbolKey' in table 'MasterSpecies'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_Synonym_SymbolKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_Symbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_Symbol' in table 'MasterSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_SymbolColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
