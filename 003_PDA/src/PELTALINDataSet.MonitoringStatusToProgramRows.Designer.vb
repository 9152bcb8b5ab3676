Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MM_SampleEvent_ProtocolRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these members, so an exception raised
        ''' in an accessor is reported at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleEventRow() As SampleEventRow
            Get
                ' Returns Nothing when no SampleEvent row carries the key held in this link row's
                ' foreign key column.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("SampleEvent_MM_SampleEvent_Protocol_FK")),SampleEventRow)
            End Get
            Set
                ' Assigning a SampleEvent writes its key into this row's foreign key column. The
                ' relation name must stay identical to the one registered on the table, or the
                ' lookup finds no relation.
                Me.SetParentRow(value, Me.Table.ParentRelations("SampleEvent_MM_SampleEvent_Protocol_FK"))
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class MonitoringStatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonitoringStatus As MonitoringStatusDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so code outside the assembly cannot call New on this row.
        ''' Rows are obtained from the table, which supplies the DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached here so each accessor can reach its column objects without
            ' casting Me.Table on every call. This line must come after MyBase.New, because the
            ' row is attached to its table only through the builder passed to the base
            ' constructor. If the builder belonged to a table of another type, this cast would
            ' throw InvalidCastException.
            Me.tableMonitoringStatus = CType(Me.Table,MonitoringStatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_GUID() As Global.System.Guid
            Get
                ' Unlike the text columns, the key getter has no Try/Catch and the row has no
                ' IsNull/SetNull pair for it. A DBNull here surfaces as a bare
                ' InvalidCastException, and callers treat the GUID as always present.
                Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_ProjectUnit_GUID() As Global.System.Guid
            Get
                ' Like the key, the ProjectUnit reference has no null helpers, so callers treat it
                ' as always set.
                Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_ProjectUnit_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_ProjectUnit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' CType cannot turn DBNull into a String, so an empty column arrives here as
                    ' InvalidCastException. It is rethrown as StrongTypingException naming the
                    ' column and table, with the original as inner exception. Call
                    ' IsMonitoringStatus_PrefixNull first wherever the column may be empty.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_Prefix' in table 'MonitoringStatus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two source lines with & _ only for width, and
                    ' the pieces join into one sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_Base' in table 'MonitoringStatus' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_BaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_Suffix() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_Suffix' in table 'MonitoringStatus' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_Order() As Integer
            Get
                Try 
                    ' Order is an Integer, but an empty column does not read as 0. It throws
                    ' StrongTypingException, so code that sorts statuses must test
                    ' IsMonitoringStatus_OrderNull and choose its own place for unordered rows.
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_OrderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_Order' in table 'MonitoringStatus' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_OrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_Comment' in table 'MonitoringStatus' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_UV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_UV1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' UV1, UV2 and UV3 follow the same pattern and are independent: any one of
                    ' them may be DBNull while the others hold text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_UV1' in table 'MonitoringStatus' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_UV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_UV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_UV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_UV2' in table 'MonitoringStatus' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_UV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonitoringStatus_UV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonitoringStatus.MonitoringStatus_UV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitoringStatus_UV3' in table 'MonitoringStatus' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonitoringStatus.MonitoringStatus_UV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnitRow() As ProjectUnitRow
            Get
                ' The relation is looked up by name on each call, so this string must match the
                ' relation registered on the dataset. GetParentRow returns Nothing when
                ' MonitoringStatus_ProjectUnit_GUID matches no ProjectUnit row, so check the
                ' result before use.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProjectUnit_MonitoringStatus_FK")),ProjectUnitRow)
            End Get
            Set
                ' SetParentRow copies the parent's key into MonitoringStatus_ProjectUnit_GUID. The
                ' row passed in must come from the relation's parent table, or DataRow throws.
                Me.SetParentRow(value, Me.Table.ParentRelations("ProjectUnit_MonitoringStatus_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_PrefixNull() As Boolean
            ' IsNull reads the row's current value. Use it before the matching getter, which
            ' throws instead of returning an empty string.
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_PrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_PrefixNull()
            ' Convert.DBNull is the same object as DBNull.Value. After this call
            ' IsMonitoringStatus_PrefixNull returns True and the Prefix getter throws until a
            ' string is assigned again.
            Me(Me.tableMonitoringStatus.MonitoringStatus_PrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_BaseNull() As Boolean
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_BaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_BaseNull()
            Me(Me.tableMonitoringStatus.MonitoringStatus_BaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_SuffixNull() As Boolean
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_SuffixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_SuffixNull()
            Me(Me.tableMonitoringStatus.MonitoringStatus_SuffixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_OrderNull() As Boolean
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_OrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_OrderNull()
            Me(Me.tableMonitoringStatus.MonitoringStatus_OrderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_CommentNull() As Boolean
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_CommentNull()
            Me(Me.tableMonitoringStatus.MonitoringStatus_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_UV1Null() As Boolean
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_UV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_UV1Null()
            Me(Me.tableMonitoringStatus.MonitoringStatus_UV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_UV2Null() As Boolean
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_UV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_UV2Null()
            Me(Me.tableMonitoringStatus.MonitoringStatus_UV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonitoringStatus_UV3Null() As Boolean
            Return Me.IsNull(Me.tableMonitoringStatus.MonitoringStatus_UV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonitoringStatus_UV3Null()
            Me(Me.tableMonitoringStatus.MonitoringStatus_UV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_MonitoringStatus_SampleEventRows() As MM_MonitoringStatus_SampleEventRow()
            ' GetChildRows returns an empty array, never Nothing, when no link row points at this
            ' status, so callers can loop without a null check. A status referenced by two sample
            ' events yields an array of length 2.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("MonitoringStatus_MM_MonitoringStatus_SampleEvent_FK")),MM_MonitoringStatus_SampleEventRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OrganizationRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrganization As OrganizationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table for the column accessors; as above, this must follow
            ' MyBase.New.
            Me.tableOrganization = CType(Me.Table,OrganizationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organization_GUID() As Global.System.Guid
            Get
                ' Reading any column of a row that has been deleted but not yet accepted throws
                ' DeletedRowInaccessibleException. Check RowState first when working with rows
                ' that may have been removed.
                Return CType(Me(Me.tableOrganization.Organization_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableOrganization.Organization_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organization_OrganizationGroup_GUID() As Global.System.Guid
            Get
                Try 
                    ' The group key is optional for an organization, unlike Organization_GUID. An
                    ' ungrouped organization holds DBNull here, so test
                    ' IsOrganization_OrganizationGroup_GUIDNull before reading.
                    ' OrganizationGroupRow then returns Nothing rather than throwing.
                    Return CType(Me(Me.tableOrganization.Organization_OrganizationGroup_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization_OrganizationGroup_GUID' in table 'Organization"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrganization.Organization_OrganizationGroup_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organization_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrganization.Organization_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization_Name' in table 'Organization' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrganization.Organization_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Organization_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrganization.Organization_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Organization_Description' in table 'Organization' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableOrganization.Organization_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrganizationGroupRow() As OrganizationGroupRow
            Get
                ' "OrganizationGroup_Organization_FK1" is the same name GetOrganizationRows on
                ' OrganizationGroupRow uses. Renaming the relation means changing both strings, or
                ' one side stops resolving the link.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("OrganizationGroup_Organization_FK1")),OrganizationGroupRow)
            End Get
            Set
                ' Assigning a group copies its OrganizationGroup_GUID into
                ' Organization_OrganizationGroup_GUID, so the key column and this property always
                ' describe the same link.
                Me.SetParentRow(value, Me.Table.ParentRelations("OrganizationGroup_Organization_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganization_OrganizationGroup_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableOrganization.Organization_OrganizationGroup_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganization_OrganizationGroup_GUIDNull()
            Me(Me.tableOrganization.Organization_OrganizationGroup_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganization_NameNull() As Boolean
            Return Me.IsNull(Me.tableOrganization.Organization_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganization_NameNull()
            Me(Me.tableOrganization.Organization_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganization_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableOrganization.Organization_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganization_DescriptionNull()
            Me(Me.tableOrganization.Organization_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_Organization_MethodRows() As MM_Organization_MethodRow()
            ' Returns an empty array when no method link rows reference this organization.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Organization_MM_Organization_Method_FK1")),MM_Organization_MethodRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OrganizationGroupRow
        Inherits Global.System.Data.DataRow
        
        Private tableOrganizationGroup As OrganizationGroupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table for the column accessors, after the base constructor has
            ' attached the row.
            Me.tableOrganizationGroup = CType(Me.Table,OrganizationGroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrganizationGroup_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableOrganizationGroup.OrganizationGroup_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableOrganizationGroup.OrganizationGroup_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrganizationGroup_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrganizationGroup.OrganizationGroup_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrganizationGroup_Name' in table 'OrganizationGroup' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrganizationGroup.OrganizationGroup_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrganizationGroup_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableOrganizationGroup.OrganizationGroup_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrganizationGroup_Description' in table 'OrganizationGroup'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOrganizationGroup.OrganizationGroup_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganizationGroup_NameNull() As Boolean
            Return Me.IsNull(Me.tableOrganizationGroup.OrganizationGroup_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganizationGroup_NameNull()
            Me(Me.tableOrganizationGroup.OrganizationGroup_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrganizationGroup_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableOrganizationGroup.OrganizationGroup_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrganizationGroup_DescriptionNull()
            Me(Me.tableOrganizationGroup.OrganizationGroup_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetOrganizationRows() As OrganizationRow()
            ' Uses the same relation name as OrganizationRow.OrganizationGroupRow. A group with no
            ' organizations yields an empty array, not Nothing.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("OrganizationGroup_Organization_FK1")),OrganizationRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ProgramRow
        Inherits Global.System.Data.DataRow
        
        Private tableProgram As ProgramDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table for the column accessors, after the base constructor has
            ' attached the row.
            Me.tableProgram = CType(Me.Table,ProgramDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Program_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProgram.Program_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProgram.Program_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Program_Name() As String
            Get
                ' Program_Name, like Program_GUID, has no Try/Catch and no IsNull pair. A DBNull
                ' name raises a bare InvalidCastException, so callers treat the name as required.
                Return CType(Me(Me.tableProgram.Program_NameColumn),String)
            End Get
            Set
                Me(Me.tableProgram.Program_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Program_Objective() As String
            Get
                Try 
                    Return CType(Me(Me.tableProgram.Program_ObjectiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Program_Objective' in table 'Program' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgram.Program_ObjectiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Program_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableProgram.Program_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Program_Description' in table 'Program' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgram.Program_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Program_Contact_GUID() As Global.System.Guid
            Get
                Try 
                    ' The contact is optional. Test IsProgram_Contact_GUIDNull before reading, or
                    ' the getter throws StrongTypingException.
                    Return CType(Me(Me.tableProgram.Program_Contact_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Program_Contact_GUID' in table 'Program' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProgram.Program_Contact_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_ContactRow() As LU_ContactRow
            Get
                ' When Program_Contact_GUID is DBNull or matches no contact, this returns Nothing.
                ' Reading it therefore does not throw in the case where Program_Contact_GUID
                ' would.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_Contact_Program_FK1")),LU_ContactRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_Contact_Program_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgram_ObjectiveNull() As Boolean
            Return Me.IsNull(Me.tableProgram.Program_ObjectiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgram_ObjectiveNull()
            Me(Me.tableProgram.Program_ObjectiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgram_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableProgram.Program_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgram_DescriptionNull()
            Me(Me.tableProgram.Program_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProgram_Contact_GUIDNull() As Boolean
            Return Me.IsNull(Me.tableProgram.Program_Contact_GUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProgram_Contact_GUIDNull()
            Me(Me.tableProgram.Program_Contact_GUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProjectRows() As ProjectRow()
            ' "Program_Project_FK1" is also the name used by ProjectRow.ProgramRow, and both
            ' strings must name the same relation. A program with three projects yields an array
            ' of length 3, and one with none yields an empty array.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Program_Project_FK1")),ProjectRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ProjectRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table for the column accessors, after the base constructor has
            ' attached the row.
            Me.tableProject = CType(Me.Table,ProjectDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project_GUID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableProject.Project_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProject.Project_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project_Program_GUID() As Global.System.Guid
            Get
                ' The program key has no null helpers, so every project is treated as belonging to
                ' a program. ProgramRow resolves this GUID and returns Nothing if no Program row
                ' carries it.
                Return CType(Me(Me.tableProject.Project_Program_GUIDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableProject.Project_Program_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project_Name() As String
            Get
                ' Like Program_Name, the project name has no null wrapper. A DBNull here raises a
                ' bare InvalidCastException.
                Return CType(Me(Me.tableProject.Project_NameColumn),String)
            End Get
            Set
                Me(Me.tableProject.Project_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject.Project_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project_Description' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.Project_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project_Objective() As String
            Get
                Try 
                    Return CType(Me(Me.tableProject.Project_ObjectiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project_Objective' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.Project_ObjectiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project_Contact_GUID() As Global.System.Guid
            Get
                Try 
                    ' The project contact is optional and independent of the program's contact. A
                    ' DBNull here throws StrongTypingException.
                    Return CType(Me(Me.tableProject.Project_Contact_GUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project_Contact_GUID' in table 'Project' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProject.Project_Contact_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_ContactRow() As LU_ContactRow
            Get
                ' Projects use their own contact relation, LU_Contact_Project_FK1, separate from
                ' LU_Contact_Program_FK1. Setting one does not change the other.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_Contact_Project_FK1")),LU_ContactRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_Contact_Project_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProgramRow() As ProgramRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Program_Project_FK1")),ProgramRow)
            End Get
            Set
                ' Assigning a program writes its Program_GUID into Project_Program_GUID.
                ' GetProjectRows on that program then includes this row.
                Me.SetParentRow(value, Me.Table.ParentRelations("Program_Project_FK1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProject_DescriptionNull() As Boolean
            Return Me.IsNull(Me.tableProject.Project_DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProject_DescriptionNull()
            Me(Me.tableProject.Project_DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
