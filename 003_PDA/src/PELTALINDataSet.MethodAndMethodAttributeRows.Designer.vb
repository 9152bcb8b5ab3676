Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MetaDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_FieldInstNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_FieldInstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_FieldInstNull()
            Me(Me.tableMetaData.MetaData_FieldInstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_DateNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_DateNull()
            Me(Me.tableMetaData.MetaData_DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_CommentNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_CommentNull()
            Me(Me.tableMetaData.MetaData_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_lockNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_lockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_lockNull()
            Me(Me.tableMetaData.MetaData_lockColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MethodRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethod As MethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethod = CType(Me.Table,MethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethod.Method_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethod.Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_Shape_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethod.Method_Shape_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethod.Method_Shape_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_Name() As String
            Get
                Return CType(Me(Me.tableMethod.Method_NameColumn),String)
            End Get
            Set
                Me(Me.tableMethod.Method_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_Description' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_SingleRecord() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_SingleRecordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_SingleRecord' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_SingleRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_RecordCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_RecordCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_RecordCount' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_RecordCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_UnitSystem() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_UnitSystemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_UnitSystem' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_UnitSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_Production() As Boolean
            Get
                Return CType(Me(Me.tableMethod.Method_ProductionColumn),Boolean)
            End Get
            Set
                Me(Me.tableMethod.Method_ProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method_Retired() As Boolean
            Get
                Return CType(Me(Me.tableMethod.Method_RetiredColumn),Boolean)
            End Get
            Set
                Me(Me.tableMethod.Method_RetiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_ShapeRow() As LU_ShapeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_Shape_Method_FK1")),LU_ShapeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_Shape_Method_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod_DescriptionNull()
            Me(Me.tableMethod.Method_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod_SingleRecordNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_SingleRecordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod_SingleRecordNull()
            Me(Me.tableMethod.Method_SingleRecordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod_RecordCountNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_RecordCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod_RecordCountNull()
            Me(Me.tableMethod.Method_RecordCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethod_UnitSystemNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_UnitSystemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethod_UnitSystemNull()
            Me(Me.tableMethod.Method_UnitSystemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMethodAttributeRows() As MethodAttributeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Method_Method_Attribute_FK1")),MethodAttributeRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMethodVersionRows() As MethodVersionRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_Method_MethodVersion")),MethodVersionRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_Method_ReferenceRows() As MM_Method_ReferenceRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Method_MM_Method_Reference_FK1")),MM_Method_ReferenceRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_Organization_MethodRows() As MM_Organization_MethodRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Method_MM_Organization_Method_FK1")),MM_Organization_MethodRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_Protocol_MethodRows() As MM_Protocol_MethodRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Method_MM_Protocol_Method_FK1")),MM_Protocol_MethodRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSampleAttributeRows() As SampleAttributeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Method_Sample_Attribute_FK1")),SampleAttributeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MethodAttributeRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethodAttribute As MethodAttributeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethodAttribute = CType(Me.Table,MethodAttributeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Method_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_Method_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_FieldName' in table 'MethodAttribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Caption() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_CaptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Caption' in table 'MethodAttribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_CaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Order() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_OrderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Order' in table 'MethodAttribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Unit_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_Unit_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_Unit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_DataType_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_DataType_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_DataType_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_DecimalPlaces() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_DecimalPlacesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_DecimalPlaces' in table 'MethodAttribute' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_DecimalPlacesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Calculation() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_CalculationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Calculation' in table 'MethodAttribute' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_CalculationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Rolldown() As Boolean
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_RolldownColumn),Boolean)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_RolldownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Value_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_Value_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Default' in table 'MethodAttribute' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_Value_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Value_Minimum() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_Value_MinimumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Minimum' in table 'MethodAttribute' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_Value_MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Value_Maximum() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_Value_MaximumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Maximum' in table 'MethodAttribute' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_Value_MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Value_Length() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_Value_LengthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Length' in table 'MethodAttribute' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_Value_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_DisplayLength() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_DisplayLengthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_DisplayLength' in table 'MethodAttribute' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_DisplayLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_AllowNull() As Boolean
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_AllowNullColumn),Boolean)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_AllowNullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Visible() As Boolean
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_VisibleColumn),Boolean)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_VisibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethodAttribute.MethodAtt_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Description' in table 'MethodAttribute' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_DataLevel_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_DataLevel_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_DataLevel_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodAtt_LimitToList() As Boolean
            Get
                Return CType(Me(Me.tableMethodAttribute.MethodAtt_LimitToListColumn),Boolean)
            End Get
            Set
                Me(Me.tableMethodAttribute.MethodAtt_LimitToListColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataLevelRow() As LU_DataLevelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_DataLevel_MethodAttribute_FK1")),LU_DataLevelRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_DataLevel_MethodAttribute_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataTypeRow() As LU_DataTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_DataType_MethodAttribute_FK1")),LU_DataTypeRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_DataType_MethodAttribute_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_UnitRow() As LU_UnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_Unit_MethodAttribute_FK1")),LU_UnitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_Unit_MethodAttribute_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MethodRow() As MethodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Method_Method_Attribute_FK1")),MethodRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Method_Method_Attribute_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_FieldNameNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_FieldNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_FieldNameNull()
            Me(Me.tableMethodAttribute.MethodAtt_FieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_CaptionNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_CaptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_CaptionNull()
            Me(Me.tableMethodAttribute.MethodAtt_CaptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_OrderNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_OrderNull()
            Me(Me.tableMethodAttribute.MethodAtt_OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_DecimalPlacesNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_DecimalPlacesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_DecimalPlacesNull()
            Me(Me.tableMethodAttribute.MethodAtt_DecimalPlacesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_CalculationNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_CalculationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_CalculationNull()
            Me(Me.tableMethodAttribute.MethodAtt_CalculationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_Value_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_Value_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_Value_DefaultNull()
            Me(Me.tableMethodAttribute.MethodAtt_Value_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_Value_MinimumNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_Value_MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_Value_MinimumNull()
            Me(Me.tableMethodAttribute.MethodAtt_Value_MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_Value_MaximumNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_Value_MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_Value_MaximumNull()
            Me(Me.tableMethodAttribute.MethodAtt_Value_MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_Value_LengthNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_Value_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_Value_LengthNull()
            Me(Me.tableMethodAttribute.MethodAtt_Value_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_DisplayLengthNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_DisplayLengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_DisplayLengthNull()
            Me(Me.tableMethodAttribute.MethodAtt_DisplayLengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodAtt_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethodAttribute.MethodAtt_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodAtt_DescriptionNull()
            Me(Me.tableMethodAttribute.MethodAtt_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMethodAttributeCodeRows() As MethodAttributeCodeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MethodAttribute_MethodAttributeCode_FK1")),MethodAttributeCodeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MethodAttributeCodeRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethodAttributeCode As MethodAttributeCodeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethodAttributeCode = CType(Me.Table,MethodAttributeCodeDataTable)
        End Sub
        
    End Class
    
End Class
