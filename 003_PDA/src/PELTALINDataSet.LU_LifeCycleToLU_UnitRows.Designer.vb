Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LU_DataTypeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_ValueLength() As Boolean
            Get
                Return CType(Me(Me.tableLU_DataType.LU_DataType_ValueLengthColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_ValueLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_DataType_NameNull() As Boolean
            Return Me.IsNull(Me.tableLU_DataType.LU_DataType_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_DataType_NameNull()
            Me(Me.tableLU_DataType.LU_DataType_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_DataType_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableLU_DataType.LU_DataType_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_DataType_DescriptionNull()
            Me(Me.tableLU_DataType.LU_DataType_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMethodAttributeRows() As MethodAttributeRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LU_DataType_MethodAttribute_FK1")),MethodAttributeRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSampleAttributeRows() As SampleAttributeRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LU_DataType_SampleAttribute_FK1")),SampleAttributeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LU_LifeCycleRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_LifeCycle As LU_LifeCycleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_LifeCycle = CType(Me.Table,LU_LifeCycleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeCycle_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_LifeCycle.LU_LifeCycle_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_LifeCycle.LU_LifeCycle_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeCycle_Name() As String
            Get
                Return CType(Me(Me.tableLU_LifeCycle.LU_LifeCycle_NameColumn),String)
            End Get
            Set
                Me(Me.tableLU_LifeCycle.LU_LifeCycle_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeCycle_Descritpion() As String
            Get
                Return CType(Me(Me.tableLU_LifeCycle.LU_LifeCycle_DescritpionColumn),String)
            End Get
            Set
                Me(Me.tableLU_LifeCycle.LU_LifeCycle_DescritpionColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LU_LifeFormRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_LifeForm As LU_LifeFormDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_LifeForm = CType(Me.Table,LU_LifeFormDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeForm_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_LifeForm.LU_LifeForm_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_LifeForm.LU_LifeForm_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeForm_Name() As String
            Get
                Return CType(Me(Me.tableLU_LifeForm.LU_LifeForm_NameColumn),String)
            End Get
            Set
                Me(Me.tableLU_LifeForm.LU_LifeForm_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeForm_Description() As String
            Get
                Return CType(Me(Me.tableLU_LifeForm.LU_LifeForm_DescriptionColumn),String)
            End Get
            Set
                Me(Me.tableLU_LifeForm.LU_LifeForm_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetAuxSpeciesRows() As AuxSpeciesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LU_LifeForm_AuxSpecies_FK")),AuxSpeciesRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLocalSpeciesRows() As LocalSpeciesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LU_LifeForm_LocalSpecies_FK")),LocalSpeciesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LU_MacroPlot_TypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_MacroPlot_Type As LU_MacroPlot_TypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_MacroPlot_Type = CType(Me.Table,LU_MacroPlot_TypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_MacroPlotType_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_MacroPlotType_Name() As String
            Get
                Return CType(Me(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_NameColumn),String)
            End Get
            Set
                Me(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_MacroPlotType_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_MacroPlotType_Description' in table 'LU_MacroPlot_Type' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_MacroPlotType_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_MacroPlotType_DescriptionNull()
            Me(Me.tableLU_MacroPlot_Type.LU_MacroPlotType_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LU_ShapeRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_Shape As LU_ShapeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_Shape = CType(Me.Table,LU_ShapeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_Shape.LU_Shape_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_Name() As String
            Get
                Return CType(Me(Me.tableLU_Shape.LU_Shape_NameColumn),String)
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_Shape() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Shape.LU_Shape_ShapeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Shape_Shape' in table 'LU_Shape' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_ShapeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_bLength() As Boolean
            Get
                Return CType(Me(Me.tableLU_Shape.LU_Shape_bLengthColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_bLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_bWidth() As Boolean
            Get
                Return CType(Me(Me.tableLU_Shape.LU_Shape_bWidthColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_bWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_bRadius() As Boolean
            Get
                Return CType(Me(Me.tableLU_Shape.LU_Shape_bRadiusColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_bRadiusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_bHeight() As Boolean
            Get
                Return CType(Me(Me.tableLU_Shape.LU_Shape_bHeightColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_bHeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Shape_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Shape.LU_Shape_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Shape_Description' in table 'LU_Shape' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Shape.LU_Shape_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Shape_ShapeNull() As Boolean
            Return Me.IsNull(Me.tableLU_Shape.LU_Shape_ShapeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Shape_ShapeNull()
            Me(Me.tableLU_Shape.LU_Shape_ShapeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Shape_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableLU_Shape.LU_Shape_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Shape_DescriptionNull()
            Me(Me.tableLU_Shape.LU_Shape_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMethodRows() As MethodRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LU_Shape_Method_FK1")),MethodRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LU_UnitRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_Unit As LU_UnitDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_Unit = CType(Me.Table,LU_UnitDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Unit_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_Unit.LU_Unit_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_Unit.LU_Unit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Unit_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Unit.LU_Unit_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Unit_Name' in table 'LU_Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Unit.LU_Unit_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Unit_Symbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Unit.LU_Unit_SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Unit_Symbol' in table 'LU_Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Unit.LU_Unit_SymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Unit_System() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Unit.LU_Unit_SystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Unit_System' in table 'LU_Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Unit.LU_Unit_SystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Unit_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Unit.LU_Unit_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Unit_Description' in table 'LU_Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Unit.LU_Unit_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Unit_Format() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Unit.LU_Unit_FormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Unit_Format' in table 'LU_Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Unit.LU_Unit_FormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Unit_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Unit.LU_Unit_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Unit_Type' in table 'LU_Unit' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Unit.LU_Unit_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Unit_NameNull() As Boolean
            Return Me.IsNull(Me.tableLU_Unit.LU_Unit_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Unit_NameNull()
            Me(Me.tableLU_Unit.LU_Unit_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Unit_SymbolNull() As Boolean
            Return Me.IsNull(Me.tableLU_Unit.LU_Unit_SymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Unit_SymbolNull()
            Me(Me.tableLU_Unit.LU_Unit_SymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Unit_SystemNull() As Boolean
            Return Me.IsNull(Me.tableLU_Unit.LU_Unit_SystemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Unit_SystemNull()
            Me(Me.tableLU_Unit.LU_Unit_SystemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Unit_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableLU_Unit.LU_Unit_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Unit_DescriptionNull()
            Me(Me.tableLU_Unit.LU_Unit_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Unit_FormatNull() As Boolean
            Return Me.IsNull(Me.tableLU_Unit.LU_Unit_FormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Unit_FormatNull()
            Me(Me.tableLU_Unit.LU_Unit_FormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Unit_TypeNull() As Boolean
            Return Me.IsNull(Me.tableLU_Unit.LU_Unit_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Unit_TypeNull()
            Me(Me.tableLU_Unit.LU_Unit_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMethodAttributeRows() As MethodAttributeRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LU_Unit_MethodAttribute_FK1")),MethodAttributeRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSampleAttributeRows() As SampleAttributeRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("LU_Unit_SampleAttribute_FK1")),SampleAttributeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MacroPlotRow
        Inherits Global.System.Data.DataRow
        
        Private tableMacroPlot As MacroPlotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMacroPlot = CType(Me.Table,MacroPlotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMacroPlot.MacroPlot_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_RegistrationUnit_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMacroPlot.MacroPlot_RegistrationUnit_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_RegistrationUnit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Name() As String
            Get
                Return CType(Me(Me.tableMacroPlot.MacroPlot_NameColumn),String)
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Purpose() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_PurposeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Purpose' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_PurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_LocatedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_LocatedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_LocatedBy' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_LocatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Type' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_DD_Lat() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_DD_LatColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_DD_Lat' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_DD_LatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_DD_Long() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_DD_LongColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_DD_Long' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_DD_LongColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UTM_X() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UTM_XColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UTM_X' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UTM_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UTM_Y() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UTM_YColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UTM_Y' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UTM_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_UTMzone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_UTMzoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_UTMzone' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_UTMzoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_PDOP() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_PDOPColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_PDOP' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_PDOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MacroPlot_Precision() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMacroPlot.MacroPlot_PrecisionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MacroPlot_Precision' in table 'MacroPlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMacroPlot.MacroPlot_PrecisionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
