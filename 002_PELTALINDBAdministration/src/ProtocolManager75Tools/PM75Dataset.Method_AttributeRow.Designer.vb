Option Strict Off
Option Explicit On

Namespace ProtocolManager75Tools
Partial Public Class PM75Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Method_AttributeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Order() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_OrderColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Order' in table 'Method_Attribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_CodeKey_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_CodeKey_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_CodeKey_GUID' in table 'Method_Attribute' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_CodeKey_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Rolldown() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_RolldownColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Rolldown' in table 'Method_Attribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_RolldownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Calculation_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Calculation_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Calculation_GUID' in table 'Method_Attribute' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Calculation_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_DecimalPlaces() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_DecimalPlacesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_DecimalPlaces' in table 'Method_Attribute' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_DecimalPlacesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Value_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Value_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Default' in table 'Method_Attribute' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Value_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Value_Minimum() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Value_MinimumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Minimum' in table 'Method_Attribute' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Value_MinimumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Value_Maximum() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Value_MaximumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Maximum' in table 'Method_Attribute' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Value_MaximumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Value_Length() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Value_LengthColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Value_Length' in table 'Method_Attribute' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Value_LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_AllowNull() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_AllowNullColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_AllowNull' in table 'Method_Attribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_AllowNullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Active' in table 'Method_Attribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Visible() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_VisibleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Visible' in table 'Method_Attribute' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_VisibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Description' in table 'Method_Attribute' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MethodAtt_Level_GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute.MethodAtt_Level_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MethodAtt_Level_GUID' in table 'Method_Attribute' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute.MethodAtt_Level_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Method_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Method_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Method_GUIDNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Method_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_FieldNameNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_FieldNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_FieldNameNull()
            Me(Me.tableMethod_Attribute.MethodAtt_FieldNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_CaptionNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_CaptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_CaptionNull()
            Me(Me.tableMethod_Attribute.MethodAtt_CaptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Unit_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Unit_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Unit_GUIDNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Unit_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_DataType_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_DataType_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_DataType_GUIDNull()
            Me(Me.tableMethod_Attribute.MethodAtt_DataType_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_OrderNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_OrderNull()
            Me(Me.tableMethod_Attribute.MethodAtt_OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_CodeKey_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_CodeKey_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_CodeKey_GUIDNull()
            Me(Me.tableMethod_Attribute.MethodAtt_CodeKey_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_RolldownNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_RolldownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_RolldownNull()
            Me(Me.tableMethod_Attribute.MethodAtt_RolldownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Calculation_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Calculation_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Calculation_GUIDNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Calculation_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_DecimalPlacesNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_DecimalPlacesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_DecimalPlacesNull()
            Me(Me.tableMethod_Attribute.MethodAtt_DecimalPlacesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Value_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Value_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Value_DefaultNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Value_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Value_MinimumNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Value_MinimumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Value_MinimumNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Value_MinimumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Value_MaximumNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Value_MaximumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Value_MaximumNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Value_MaximumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Value_LengthNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Value_LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Value_LengthNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Value_LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_AllowNullNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_AllowNullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_AllowNullNull()
            Me(Me.tableMethod_Attribute.MethodAtt_AllowNullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_ActiveNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_ActiveNull()
            Me(Me.tableMethod_Attribute.MethodAtt_ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_VisibleNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_VisibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_VisibleNull()
            Me(Me.tableMethod_Attribute.MethodAtt_VisibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_DescriptionNull()
            Me(Me.tableMethod_Attribute.MethodAtt_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function IsMethodAtt_Level_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMethod_Attribute.MethodAtt_Level_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub SetMethodAtt_Level_GUIDNull()
            Me(Me.tableMethod_Attribute.MethodAtt_Level_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Method_Attribute_CodesRow
        Inherits Global.System.Data.DataRow
        
        Private tableMethod_Attribute_Codes As Method_Attribute_CodesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMethod_Attribute_Codes = CType(Me.Table,Method_Attribute_CodesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MA_Code_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMethod_Attribute_Codes.MA_Code_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethod_Attribute_Codes.MA_Code_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MA_Code_MethodAtt_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMethod_Attribute_Codes.MA_Code_MethodAtt_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMethod_Attribute_Codes.MA_Code_MethodAtt_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MA_Code_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute_Codes.MA_Code_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MA_Code_Code' in table 'Method_Attribute_Codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute_Codes.MA_Code_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property MA_Code_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMethod_Attribute_Codes.MA_Code_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MA_Code_Text' in table 'Method_Attribute_Codes' is DBNull.", _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableMethod_Attribute_Codes.MA_Code_TextColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
