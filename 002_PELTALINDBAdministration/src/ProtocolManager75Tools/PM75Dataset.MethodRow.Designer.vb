Option Strict Off
Option Explicit On

Namespace ProtocolManager75Tools
Partial Public Class PM75Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LU_ContactRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Contact_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.Contact_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Title' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.Contact_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Contact_Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.Contact_EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Email' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.Contact_EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Contact_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.Contact_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Phone' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.Contact_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Contact_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.Contact_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_Address' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.Contact_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Contact_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableLU_Contact.Contact_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact_URL' in table 'LU_Contact' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLU_Contact.Contact_URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsContact_NameNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.Contact_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetContact_NameNull()
            Me(Me.tableLU_Contact.Contact_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsContact_TitleNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.Contact_TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetContact_TitleNull()
            Me(Me.tableLU_Contact.Contact_TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsContact_EmailNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.Contact_EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetContact_EmailNull()
            Me(Me.tableLU_Contact.Contact_EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsContact_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.Contact_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetContact_PhoneNull()
            Me(Me.tableLU_Contact.Contact_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsContact_AddressNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.Contact_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetContact_AddressNull()
            Me(Me.tableLU_Contact.Contact_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsContact_URLNull() As Boolean
            Return Me.IsNull(Me.tableLU_Contact.Contact_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetContact_URLNull()
            Me(Me.tableLU_Contact.Contact_URLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MethodRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethod As MethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethod = CType(Me.Table,MethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethod.Method_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethod.Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_Name' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_DataTable() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_DataTableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_DataTable' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_DataTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_Shape_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_Shape_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_Shape_GUID' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_Shape_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_LockState_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_LockState_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_LockState_GUID' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_LockState_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_Production() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_ProductionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_Production' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_ProductionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_Version() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_VersionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_Version' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property Method_Parent_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod.Method_Parent_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method_Parent_GUID' in table 'Method' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod.Method_Parent_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_NameNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_NameNull()
            Me(Me.tableMethod.Method_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_DescriptionNull()
            Me(Me.tableMethod.Method_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_DataTableNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_DataTableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_DataTableNull()
            Me(Me.tableMethod.Method_DataTableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_Shape_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_Shape_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_Shape_GUIDNull()
            Me(Me.tableMethod.Method_Shape_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_SingleRecordNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_SingleRecordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_SingleRecordNull()
            Me(Me.tableMethod.Method_SingleRecordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_LockState_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_LockState_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_LockState_GUIDNull()
            Me(Me.tableMethod.Method_LockState_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_UnitSystemNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_UnitSystemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_UnitSystemNull()
            Me(Me.tableMethod.Method_UnitSystemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_ProductionNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_ProductionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_ProductionNull()
            Me(Me.tableMethod.Method_ProductionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_VersionNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_VersionNull()
            Me(Me.tableMethod.Method_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethod_Parent_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod.Method_Parent_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethod_Parent_GUIDNull()
            Me(Me.tableMethod.Method_Parent_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Method_AttributeRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethod_Attribute As Method_AttributeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethod_Attribute = CType(Me.Table,Method_AttributeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethod_Attribute.MethodAtt_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Method_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Method_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Method_GUID' in table 'Method_Attribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_FieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_FieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_FieldName' in table 'Method_Attribute' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_FieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Caption() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_CaptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Caption' in table 'Method_Attribute' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_CaptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Unit_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Unit_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Unit_GUID' in table 'Method_Attribute' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Unit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_DataType_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_DataType_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_DataType_GUID' in table 'Method_Attribute' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_DataType_GUIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
