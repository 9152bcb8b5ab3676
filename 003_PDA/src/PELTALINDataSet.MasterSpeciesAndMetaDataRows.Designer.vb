Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterSpeciesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_DefaultLifeFormGUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_DefaultLifeFormGUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_DefaultLifeFormGUID' in table 'MasterSpecies' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_DefaultLifeFormGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_ScientificName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_ScientificNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_ScientificName' in table 'MasterSpecies' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_ScientificNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_CommonName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_CommonNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_CommonName' in table 'MasterSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_CommonNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_ITIS_TSN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_ITIS_TSNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_ITIS_TSN' in table 'MasterSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_ITIS_TSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_Genus() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_GenusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_Genus' in table 'MasterSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_GenusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_Family() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_FamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_Family' in table 'MasterSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_LifeForm1GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_LifeForm1GUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_LifeForm1GUID' in table 'MasterSpecies' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_LifeForm1GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_LifeForm2GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_LifeForm2GUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_LifeForm2GUID' in table 'MasterSpecies' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_LifeForm2GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_LifeForm3GUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_LifeForm3GUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_LifeForm3GUID' in table 'MasterSpecies' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_LifeForm3GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_NotBiological() As Boolean
            Get
                Return CType(Me(Me.tableMasterSpecies.MasterSpecies_NotBiologicalColumn),Boolean)
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_NotBiologicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_Nativity() As Boolean
            Get
                Return CType(Me(Me.tableMasterSpecies.MasterSpecies_NativityColumn),Boolean)
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_NativityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_Lifecycle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSpecies.MasterSpecies_LifecycleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterSpecies_Lifecycle' in table 'MasterSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_LifecycleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasterSpecies_PreferredName() As Boolean
            Get
                Return CType(Me(Me.tableMasterSpecies.MasterSpecies_PreferredNameColumn),Boolean)
            End Get
            Set
                Me(Me.tableMasterSpecies.MasterSpecies_PreferredNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_SymbolKeyNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_SymbolKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_SymbolKeyNull()
            Me(Me.tableMasterSpecies.MasterSpecies_SymbolKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_Synonym_SymbolKeyNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_Synonym_SymbolKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_Synonym_SymbolKeyNull()
            Me(Me.tableMasterSpecies.MasterSpecies_Synonym_SymbolKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_SymbolNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_SymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_SymbolNull()
            Me(Me.tableMasterSpecies.MasterSpecies_SymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_DefaultLifeFormGUIDNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_DefaultLifeFormGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_DefaultLifeFormGUIDNull()
            Me(Me.tableMasterSpecies.MasterSpecies_DefaultLifeFormGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_ScientificNameNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_ScientificNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_ScientificNameNull()
            Me(Me.tableMasterSpecies.MasterSpecies_ScientificNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_CommonNameNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_CommonNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_CommonNameNull()
            Me(Me.tableMasterSpecies.MasterSpecies_CommonNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_ITIS_TSNNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_ITIS_TSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_ITIS_TSNNull()
            Me(Me.tableMasterSpecies.MasterSpecies_ITIS_TSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_GenusNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_GenusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_GenusNull()
            Me(Me.tableMasterSpecies.MasterSpecies_GenusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_FamilyNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_FamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_FamilyNull()
            Me(Me.tableMasterSpecies.MasterSpecies_FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_LifeForm1GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_LifeForm1GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_LifeForm1GUIDNull()
            Me(Me.tableMasterSpecies.MasterSpecies_LifeForm1GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_LifeForm2GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_LifeForm2GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_LifeForm2GUIDNull()
            Me(Me.tableMasterSpecies.MasterSpecies_LifeForm2GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_LifeForm3GUIDNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_LifeForm3GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_LifeForm3GUIDNull()
            Me(Me.tableMasterSpecies.MasterSpecies_LifeForm3GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasterSpecies_LifecycleNull() As Boolean
            Return Me.IsNull(Me.tableMasterSpecies.MasterSpecies_LifecycleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasterSpecies_LifecycleNull()
            Me(Me.tableMasterSpecies.MasterSpecies_LifecycleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLocalSpeciesRows() As LocalSpeciesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MasterSpecies_LocalSpecies_FK")),LocalSpeciesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MetaDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableMetaData As MetaDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMetaData = CType(Me.Table,MetaDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMetaData.MetaData_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMetaData.MetaData_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_ProjectUnit_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableMetaData.MetaData_ProjectUnit_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableMetaData.MetaData_ProjectUnit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_Code' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_Name' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_BurnPrescribe() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_BurnPrescribeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_BurnPrescribe' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_BurnPrescribeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_ManageObj() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_ManageObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_ManageObj' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_ManageObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_MonitoringObj() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_MonitoringObjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_MonitoringObj' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_MonitoringObjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_ObjVar() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_ObjVarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_ObjVar' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_ObjVarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_PysDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_PysDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_PysDesc' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_PysDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_BioDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_BioDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_BioDesc' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_BioDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_RejectCriteria() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_RejectCriteriaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_RejectCriteria' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_RejectCriteriaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_FieldInst() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_FieldInstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_FieldInst' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_FieldInstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_Date' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_Comment' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MetaData_lock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMetaData.MetaData_lockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MetaData_lock' in table 'MetaData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMetaData.MetaData_lockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnitRow() As ProjectUnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProjectUnit_MetaData_FK")),ProjectUnitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProjectUnit_MetaData_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_CodeNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_CodeNull()
            Me(Me.tableMetaData.MetaData_CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_NameNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_NameNull()
            Me(Me.tableMetaData.MetaData_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_BurnPrescribeNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_BurnPrescribeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_BurnPrescribeNull()
            Me(Me.tableMetaData.MetaData_BurnPrescribeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_ManageObjNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_ManageObjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_ManageObjNull()
            Me(Me.tableMetaData.MetaData_ManageObjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_MonitoringObjNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_MonitoringObjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_MonitoringObjNull()
            Me(Me.tableMetaData.MetaData_MonitoringObjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_ObjVarNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_ObjVarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_ObjVarNull()
            Me(Me.tableMetaData.MetaData_ObjVarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_PysDescNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_PysDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_PysDescNull()
            Me(Me.tableMetaData.MetaData_PysDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_BioDescNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_BioDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_BioDescNull()
            Me(Me.tableMetaData.MetaData_BioDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetaData_RejectCriteriaNull() As Boolean
            Return Me.IsNull(Me.tableMetaData.MetaData_RejectCriteriaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetaData_RejectCriteriaNull()
            Me(Me.tableMetaData.MetaData_RejectCriteriaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
