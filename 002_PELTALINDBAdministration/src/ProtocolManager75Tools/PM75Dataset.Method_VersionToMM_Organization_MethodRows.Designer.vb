Option Strict Off
Option Explicit On

Namespace ProtocolManager75Tools
Partial Public Class PM75Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Method_Attribute_CodesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MA_Code_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute_Codes.MA_Code_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MA_Code_Active' in table 'Method_Attribute_Codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute_Codes.MA_Code_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MA_Code_Order() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute_Codes.MA_Code_OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MA_Code_Order' in table 'Method_Attribute_Codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute_Codes.MA_Code_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MA_Code_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute_Codes.MA_Code_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MA_Code_Description' in table 'Method_Attribute_Codes' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute_Codes.MA_Code_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMA_Code_CodeNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute_Codes.MA_Code_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMA_Code_CodeNull()
            Me(Me.tableMethod_Attribute_Codes.MA_Code_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMA_Code_TextNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute_Codes.MA_Code_TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMA_Code_TextNull()
            Me(Me.tableMethod_Attribute_Codes.MA_Code_TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMA_Code_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute_Codes.MA_Code_ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMA_Code_ActiveNull()
            Me(Me.tableMethod_Attribute_Codes.MA_Code_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMA_Code_OrderNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute_Codes.MA_Code_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMA_Code_OrderNull()
            Me(Me.tableMethod_Attribute_Codes.MA_Code_OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMA_Code_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute_Codes.MA_Code_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMA_Code_DescriptionNull()
            Me(Me.tableMethod_Attribute_Codes.MA_Code_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Method_VersionRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethod_Version As Method_VersionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethod_Version = CType(Me.Table,Method_VersionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MV_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMethod_Version.MV_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethod_Version.MV_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MV_ParentMethod_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Version.MV_ParentMethod_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MV_ParentMethod_GUID' in table 'Method_Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Version.MV_ParentMethod_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MV_Method_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Version.MV_Method_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MV_Method_GUID' in table 'Method_Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Version.MV_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MV_Version() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Version.MV_VersionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MV_Version' in table 'Method_Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Version.MV_VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MV_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Version.MV_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MV_Description' in table 'Method_Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Version.MV_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MV_TimeStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Version.MV_TimeStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MV_TimeStamp' in table 'Method_Version' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Version.MV_TimeStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMV_ParentMethod_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Version.MV_ParentMethod_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMV_ParentMethod_GUIDNull()
            Me(Me.tableMethod_Version.MV_ParentMethod_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMV_Method_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Version.MV_Method_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMV_Method_GUIDNull()
            Me(Me.tableMethod_Version.MV_Method_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMV_VersionNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Version.MV_VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMV_VersionNull()
            Me(Me.tableMethod_Version.MV_VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMV_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Version.MV_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMV_DescriptionNull()
            Me(Me.tableMethod_Version.MV_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMV_TimeStampNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Version.MV_TimeStampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMV_TimeStampNull()
            Me(Me.tableMethod_Version.MV_TimeStampColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_Method_ReferenceRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_Method_Reference As MM_Method_ReferenceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_Method_Reference = CType(Me.Table,MM_Method_ReferenceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodReference_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMM_Method_Reference.MethodReference_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMM_Method_Reference.MethodReference_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodReference_Method_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMM_Method_Reference.MethodReference_Method_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodReference_Method_GUID' in table 'MM_Method_Reference' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMM_Method_Reference.MethodReference_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodReference_Reference_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMM_Method_Reference.MethodReference_Reference_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodReference_Reference_GUID' in table 'MM_Method_Reference' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMM_Method_Reference.MethodReference_Reference_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodReference_Primary() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMM_Method_Reference.MethodReference_PrimaryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodReference_Primary' in table 'MM_Method_Reference' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMM_Method_Reference.MethodReference_PrimaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodReference_Method_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMM_Method_Reference.MethodReference_Method_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodReference_Method_GUIDNull()
            Me(Me.tableMM_Method_Reference.MethodReference_Method_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodReference_Reference_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMM_Method_Reference.MethodReference_Reference_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodReference_Reference_GUIDNull()
            Me(Me.tableMM_Method_Reference.MethodReference_Reference_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodReference_PrimaryNull() As Boolean
            Return Me.IsNull(Me.tableMM_Method_Reference.MethodReference_PrimaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodReference_PrimaryNull()
            Me(Me.tableMM_Method_Reference.MethodReference_PrimaryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_Organization_MethodRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_Organization_Method As MM_Organization_MethodDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_Organization_Method = CType(Me.Table,MM_Organization_MethodDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property OrganizationMethod_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMM_Organization_Method.OrganizationMethod_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMM_Organization_Method.OrganizationMethod_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property OrganizationMethod_Organization_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMM_Organization_Method.OrganizationMethod_Organization_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrganizationMethod_Organization_GUID' in table 'MM_Organization_M"& _ 
                            "ethod' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMM_Organization_Method.OrganizationMethod_Organization_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property OrganizationMethod_Method_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMM_Organization_Method.OrganizationMethod_Method_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrganizationMethod_Method_GUID' in table 'MM_Organization_Method' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMM_Organization_Method.OrganizationMethod_Method_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsOrganizationMethod_Organization_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMM_Organization_Method.OrganizationMethod_Organization_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetOrganizationMethod_Organization_GUIDNull()
            Me(Me.tableMM_Organization_Method.OrganizationMethod_Organization_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsOrganizationMethod_Method_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMM_Organization_Method.OrganizationMethod_Method_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetOrganizationMethod_Method_GUIDNull()
            Me(Me.tableMM_Organization_Method.OrganizationMethod_Method_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MM_Project_ProtocolRow
        Inherits Global.System.Data.DataRow
        
        Private tableMM_Project_Protocol As MM_Project_ProtocolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMM_Project_Protocol = CType(Me.Table,MM_Project_ProtocolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ProjectProtocol_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMM_Project_Protocol.ProjectProtocol_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMM_Project_Protocol.ProjectProtocol_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ProjectProtocol_Project_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMM_Project_Protocol.ProjectProtocol_Project_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectProtocol_Project_GUID' in table 'MM_Project_Protocol' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMM_Project_Protocol.ProjectProtocol_Project_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ProjectProtocol_Protocol_GUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMM_Project_Protocol.ProjectProtocol_Protocol_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectProtocol_Protocol_GUID' in table 'MM_Project_Protocol' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMM_Project_Protocol.ProjectProtocol_Protocol_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsProjectProtocol_Project_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMM_Project_Protocol.ProjectProtocol_Project_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetProjectProtocol_Project_GUIDNull()
            Me(Me.tableMM_Project_Protocol.ProjectProtocol_Project_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsProjectProtocol_Protocol_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMM_Project_Protocol.ProjectProtocol_Protocol_GUIDColumn)
        End Function
        
    End Class
    
End Class
End Namespace
