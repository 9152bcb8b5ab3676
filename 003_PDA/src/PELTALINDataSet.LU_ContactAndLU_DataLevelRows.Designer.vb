Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LocalSpeciesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_CommonName() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_CommonNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_CommonName' in table 'LocalSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_CommonNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_LifeCycle() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_LifeCycleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_LifeCycle' in table 'LocalSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_LifeCycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_UserAdded() As Boolean
            Get
                Return CType(Me(Me.tableLocalSpecies.LocalSpecies_UserAddedColumn),Boolean)
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_UserAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Nativity() As Boolean
            Get
                Return CType(Me(Me.tableLocalSpecies.LocalSpecies_NativityColumn),Boolean)
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_NativityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Invasive() As Boolean
            Get
                Return CType(Me(Me.tableLocalSpecies.LocalSpecies_InvasiveColumn),Boolean)
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_InvasiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Cultural() As Boolean
            Get
                Return CType(Me(Me.tableLocalSpecies.LocalSpecies_CulturalColumn),Boolean)
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_CulturalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Concern() As Boolean
            Get
                Return CType(Me(Me.tableLocalSpecies.LocalSpecies_ConcernColumn),Boolean)
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_ConcernColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Retired() As Boolean
            Get
                Return CType(Me(Me.tableLocalSpecies.LocalSpecies_RetiredColumn),Boolean)
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_RetiredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_Comment' in table 'LocalSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_UV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_UV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_UV1' in table 'LocalSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_UV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_UV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_UV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_UV2' in table 'LocalSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_UV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_UV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_UV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_UV3' in table 'LocalSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_UV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpeciesRow() As AuxSpeciesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("AuxSpecies_LocalSpecies_FK")),AuxSpeciesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("AuxSpecies_LocalSpecies_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeFormRow() As LU_LifeFormRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_LifeForm_LocalSpecies_FK")),LU_LifeFormRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_LifeForm_LocalSpecies_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpeciesRow() As MasterSpeciesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MasterSpecies_LocalSpecies_FK")),MasterSpeciesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MasterSpecies_LocalSpecies_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistrationUnitRow() As RegistrationUnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RegistrationUnit_LocalSpecies_FK")),RegistrationUnitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RegistrationUnit_LocalSpecies_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_MasterSpeciesGUIDNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_MasterSpeciesGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_MasterSpeciesGUIDNull()
            Me(Me.tableLocalSpecies.LocalSpecies_MasterSpeciesGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_AuxSpeciesGUIDNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_AuxSpeciesGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_AuxSpeciesGUIDNull()
            Me(Me.tableLocalSpecies.LocalSpecies_AuxSpeciesGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_SymbolNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_SymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_SymbolNull()
            Me(Me.tableLocalSpecies.LocalSpecies_SymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_DescriptionNull()
            Me(Me.tableLocalSpecies.LocalSpecies_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_PreferedLifeForm_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_PreferedLifeForm_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_PreferedLifeForm_GUIDNull()
            Me(Me.tableLocalSpecies.LocalSpecies_PreferedLifeForm_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_CommonNameNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_CommonNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_CommonNameNull()
            Me(Me.tableLocalSpecies.LocalSpecies_CommonNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_LifeCycleNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_LifeCycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_LifeCycleNull()
            Me(Me.tableLocalSpecies.LocalSpecies_LifeCycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_CommentNull() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_CommentNull()
            Me(Me.tableLocalSpecies.LocalSpecies_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_UV1Null() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_UV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_UV1Null()
            Me(Me.tableLocalSpecies.LocalSpecies_UV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_UV2Null() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_UV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_UV2Null()
            Me(Me.tableLocalSpecies.LocalSpecies_UV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalSpecies_UV3Null() As Boolean
            Return Me.IsNull(Me.tableLocalSpecies.LocalSpecies_UV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalSpecies_UV3Null()
            Me(Me.tableLocalSpecies.LocalSpecies_UV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_LocalSpecies_SpeciesPickListRows() As MM_LocalSpecies_SpeciesPickListRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("LocalSpecies_MM_LocalSpecies_SpeciesPickList_FK")),MM_LocalSpecies_SpeciesPickListRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LU_ContactRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_Contact As LU_ContactDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_Contact = CType(Me.Table,LU_ContactDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Contact_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_Contact.LU_Contact_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_Contact.LU_Contact_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Contact_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.LU_Contact_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Contact_Name' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.LU_Contact_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Contact_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.LU_Contact_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Contact_Title' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.LU_Contact_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Contact_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.LU_Contact_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Contact_Email' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.LU_Contact_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Contact_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.LU_Contact_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Contact_Phone' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.LU_Contact_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Contact_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.LU_Contact_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Contact_Address' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.LU_Contact_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_Contact_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.LU_Contact_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_Contact_URL' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.LU_Contact_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Contact_NameNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.LU_Contact_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Contact_NameNull()
            Me(Me.tableLU_Contact.LU_Contact_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Contact_TitleNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.LU_Contact_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Contact_TitleNull()
            Me(Me.tableLU_Contact.LU_Contact_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Contact_EmailNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.LU_Contact_EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Contact_EmailNull()
            Me(Me.tableLU_Contact.LU_Contact_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Contact_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.LU_Contact_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Contact_PhoneNull()
            Me(Me.tableLU_Contact.LU_Contact_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Contact_AddressNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.LU_Contact_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Contact_AddressNull()
            Me(Me.tableLU_Contact.LU_Contact_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_Contact_URLNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.LU_Contact_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_Contact_URLNull()
            Me(Me.tableLU_Contact.LU_Contact_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProgramRows() As ProgramRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("LU_Contact_Program_FK1")),ProgramRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProjectRows() As ProjectRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("LU_Contact_Project_FK1")),ProjectRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProtocolRows() As ProtocolRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("LU_Contact_Protocol_FK1")),ProtocolRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LU_DataLevelRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_DataLevel As LU_DataLevelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_DataLevel = CType(Me.Table,LU_DataLevelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataLevel_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_DataLevel.LU_DataLevel_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_DataLevel.LU_DataLevel_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataLevel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_DataLevel.LU_DataLevel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_DataLevel_Name' in table 'LU_DataLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_DataLevel.LU_DataLevel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataLevel_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_DataLevel.LU_DataLevel_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_DataLevel_Description' in table 'LU_DataLevel' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_DataLevel.LU_DataLevel_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_DataLevel_NameNull() As Boolean
            Return Me.IsNull(Me.tableLU_DataLevel.LU_DataLevel_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_DataLevel_NameNull()
            Me(Me.tableLU_DataLevel.LU_DataLevel_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLU_DataLevel_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableLU_DataLevel.LU_DataLevel_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLU_DataLevel_DescriptionNull()
            Me(Me.tableLU_DataLevel.LU_DataLevel_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMethodAttributeRows() As MethodAttributeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("LU_DataLevel_MethodAttribute_FK1")),MethodAttributeRow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSampleAttributeRows() As SampleAttributeRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("LU_DataLevel_SampleAttribute_FK1")),SampleAttributeRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LU_DataTypeRow
        Inherits Global.System.Data.DataRow
        
        Private tableLU_DataType As LU_DataTypeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLU_DataType = CType(Me.Table,LU_DataTypeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableLU_DataType.LU_DataType_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_DataType.LU_DataType_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_DataType_Name' in table 'LU_DataType' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_DataType.LU_DataType_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LU_DataType_Description' in table 'LU_DataType' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_Precision() As Boolean
            Get
                Return CType(Me(Me.tableLU_DataType.LU_DataType_PrecisionColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_PrecisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_DefaultValue() As Boolean
            Get
                Return CType(Me(Me.tableLU_DataType.LU_DataType_DefaultValueColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_DefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_MinimumValue() As Boolean
            Get
                Return CType(Me(Me.tableLU_DataType.LU_DataType_MinimumValueColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_MinimumValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_DataType_MaximumValue() As Boolean
            Get
                Return CType(Me(Me.tableLU_DataType.LU_DataType_MaximumValueColumn),Boolean)
            End Get
            Set
                Me(Me.tableLU_DataType.LU_DataType_MaximumValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
