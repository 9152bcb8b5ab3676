Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Reference_WebSiteRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWebSite_AuthorsNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_AuthorsColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWebSite_AuthorsNull()
            Me(Me.tableReference_WebSite.WebSite_AuthorsColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWebSite_DateNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_DateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWebSite_DateNull()
            Me(Me.tableReference_WebSite.WebSite_DateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsWebSite_NotesNull() As Boolean
            Return Me.IsNull(Me.tableReference_WebSite.WebSite_NotesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetWebSite_NotesNull()
            Me(Me.tableReference_WebSite.WebSite_NotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RegistrationUnitRow
        Inherits Global.System.Data.DataRow

        Private tableRegistrationUnit As RegistrationUnitDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRegistrationUnit = CType(Me.Table, RegistrationUnitDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegistrationUnit_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableRegistrationUnit.RegistrationUnit_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableRegistrationUnit.RegistrationUnit_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegistrationUnit_Name() As String
            Get
                Return CType(Me(Me.tableRegistrationUnit.RegistrationUnit_NameColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableRegistrationUnit.RegistrationUnit_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegistrationUnit_Comment() As String
            Get
                Try
                    Return CType(Me(Me.tableRegistrationUnit.RegistrationUnit_CommentColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationUnit_Comment' in table 'RegistrationUnit' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRegistrationUnit.RegistrationUnit_CommentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegistrationUnit_UV1() As String
            Get
                Try
                    Return CType(Me(Me.tableRegistrationUnit.RegistrationUnit_UV1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationUnit_UV1' in table 'RegistrationUnit' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRegistrationUnit.RegistrationUnit_UV1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegistrationUnit_UV2() As String
            Get
                Try
                    Return CType(Me(Me.tableRegistrationUnit.RegistrationUnit_UV2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationUnit_UV2' in table 'RegistrationUnit' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRegistrationUnit.RegistrationUnit_UV2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RegistrationUnit_UV3() As String
            Get
                Try
                    Return CType(Me(Me.tableRegistrationUnit.RegistrationUnit_UV3Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationUnit_UV3' in table 'RegistrationUnit' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableRegistrationUnit.RegistrationUnit_UV3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegistrationUnit_CommentNull() As Boolean
            Return Me.IsNull(Me.tableRegistrationUnit.RegistrationUnit_CommentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegistrationUnit_CommentNull()
            Me(Me.tableRegistrationUnit.RegistrationUnit_CommentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegistrationUnit_UV1Null() As Boolean
            Return Me.IsNull(Me.tableRegistrationUnit.RegistrationUnit_UV1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegistrationUnit_UV1Null()
            Me(Me.tableRegistrationUnit.RegistrationUnit_UV1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegistrationUnit_UV2Null() As Boolean
            Return Me.IsNull(Me.tableRegistrationUnit.RegistrationUnit_UV2Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegistrationUnit_UV2Null()
            Me(Me.tableRegistrationUnit.RegistrationUnit_UV2Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRegistrationUnit_UV3Null() As Boolean
            Return Me.IsNull(Me.tableRegistrationUnit.RegistrationUnit_UV3Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRegistrationUnit_UV3Null()
            Me(Me.tableRegistrationUnit.RegistrationUnit_UV3Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetCandidatePlotRows() As CandidatePlotRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RegistrationUnit_CandidatePlot_FK")), CandidatePlotRow())
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetLocalSpeciesRows() As LocalSpeciesRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RegistrationUnit_LocalSpecies_FK")), LocalSpeciesRow())
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetProjectUnitRows() As ProjectUnitRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("RegistrationUnit_ProjectUnit_FK")), ProjectUnitRow())
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SampleAttributeRow
        Inherits Global.System.Data.DataRow

        Private tableSampleAttribute As SampleAttributeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSampleAttribute = CType(Me.Table, SampleAttributeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableSampleAttribute.SampleAtt_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Method_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_Method_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableSampleAttribute.SampleAtt_Method_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_FieldName() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_FieldNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_FieldName' in table 'SampleAttribute' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttribute.SampleAtt_FieldNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Caption() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_CaptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Caption' in table 'SampleAttribute' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttribute.SampleAtt_CaptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Order() As Double
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_OrderColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Order' in table 'SampleAttribute' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSampleAttribute.SampleAtt_OrderColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_ReadOnly() As Boolean
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_ReadOnlyColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableSampleAttribute.SampleAtt_ReadOnlyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Unit_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_Unit_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableSampleAttribute.SampleAtt_Unit_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_DataType_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_DataType_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableSampleAttribute.SampleAtt_DataType_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_DecimalPlaces() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_DecimalPlacesColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_DecimalPlaces' in table 'SampleAttribute' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSampleAttribute.SampleAtt_DecimalPlacesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Calculation() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_CalculationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Calculation' in table 'SampleAttribute' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttribute.SampleAtt_CalculationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Value_Default() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_Value_DefaultColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Value_Default' in table 'SampleAttribute' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttribute.SampleAtt_Value_DefaultColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Value_Minimum() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_Value_MinimumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Value_Minimum' in table 'SampleAttribute' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttribute.SampleAtt_Value_MinimumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Value_Maximum() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_Value_MaximumColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Value_Maximum' in table 'SampleAttribute' is DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttribute.SampleAtt_Value_MaximumColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Value_Length() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_Value_LengthColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Value_Length' in table 'SampleAttribute' is DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSampleAttribute.SampleAtt_Value_LengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_DisplayLength() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_DisplayLengthColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_DisplayLength' in table 'SampleAttribute' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSampleAttribute.SampleAtt_DisplayLengthColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_AllowNull() As Boolean
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_AllowNullColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableSampleAttribute.SampleAtt_AllowNullColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Visible() As Boolean
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_VisibleColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableSampleAttribute.SampleAtt_VisibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_Description() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttribute.SampleAtt_DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAtt_Description' in table 'SampleAttribute' is DBNull" & _
                            ".", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttribute.SampleAtt_DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_DataLevel_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_DataLevel_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableSampleAttribute.SampleAtt_DataLevel_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAtt_LimitToList() As Boolean
            Get
                Return CType(Me(Me.tableSampleAttribute.SampleAtt_LimitToListColumn), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableSampleAttribute.SampleAtt_LimitToListColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LU_DataLevelRow() As LU_DataLevelRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_DataLevel_SampleAttribute_FK1")), LU_DataLevelRow)
            End Get
            Set(ByVal value As LU_DataLevelRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_DataLevel_SampleAttribute_FK1"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LU_DataTypeRow() As LU_DataTypeRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_DataType_SampleAttribute_FK1")), LU_DataTypeRow)
            End Get
            Set(ByVal value As LU_DataTypeRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_DataType_SampleAttribute_FK1"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LU_UnitRow() As LU_UnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_Unit_SampleAttribute_FK1")), LU_UnitRow)
            End Get
            Set(ByVal value As LU_UnitRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_Unit_SampleAttribute_FK1"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MethodRow() As MethodRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Method_Sample_Attribute_FK1")), MethodRow)
            End Get
            Set(ByVal value As MethodRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("Method_Sample_Attribute_FK1"))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_FieldNameNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_FieldNameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_FieldNameNull()
            Me(Me.tableSampleAttribute.SampleAtt_FieldNameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_CaptionNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_CaptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_CaptionNull()
            Me(Me.tableSampleAttribute.SampleAtt_CaptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_OrderNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_OrderColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_OrderNull()
            Me(Me.tableSampleAttribute.SampleAtt_OrderColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_DecimalPlacesNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_DecimalPlacesColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_DecimalPlacesNull()
            Me(Me.tableSampleAttribute.SampleAtt_DecimalPlacesColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_CalculationNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_CalculationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_CalculationNull()
            Me(Me.tableSampleAttribute.SampleAtt_CalculationColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_Value_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_Value_DefaultColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_Value_DefaultNull()
            Me(Me.tableSampleAttribute.SampleAtt_Value_DefaultColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_Value_MinimumNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_Value_MinimumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_Value_MinimumNull()
            Me(Me.tableSampleAttribute.SampleAtt_Value_MinimumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_Value_MaximumNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_Value_MaximumColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_Value_MaximumNull()
            Me(Me.tableSampleAttribute.SampleAtt_Value_MaximumColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_Value_LengthNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_Value_LengthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_Value_LengthNull()
            Me(Me.tableSampleAttribute.SampleAtt_Value_LengthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_DisplayLengthNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_DisplayLengthColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_DisplayLengthNull()
            Me(Me.tableSampleAttribute.SampleAtt_DisplayLengthColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSampleAtt_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableSampleAttribute.SampleAtt_DescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSampleAtt_DescriptionNull()
            Me(Me.tableSampleAttribute.SampleAtt_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function GetSampleAttributeCodeRows() As SampleAttributeCodeRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("SampleAttribute_SampleAttributeCode_FK1")), SampleAttributeCodeRow())
        End Function
    End Class

    Partial Public Class SampleAttributeCodeRow
        Inherits Global.System.Data.DataRow

        Private tableSampleAttributeCode As SampleAttributeCodeDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSampleAttributeCode = CType(Me.Table, SampleAttributeCodeDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAttributeCode_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSampleAttributeCode.SampleAttributeCode_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableSampleAttributeCode.SampleAttributeCode_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAttributeCode_SampleAttribute_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn), System.Guid)
            End Get
            Set(ByVal value As System.Guid)
                Me(Me.tableSampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SampleAttributeCode_Code() As String
            Get
                Try
                    Return CType(Me(Me.tableSampleAttributeCode.SampleAttributeCode_CodeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleAttributeCode_Code' in table 'SampleAttributeCode' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSampleAttributeCode.SampleAttributeCode_CodeColumn) = value
            End Set
        End Property

    End Class

End Class
