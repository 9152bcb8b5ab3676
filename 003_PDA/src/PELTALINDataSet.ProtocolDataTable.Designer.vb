Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectUnitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event ProjectUnitRowDeleting As ProjectUnitRowChangeEventHandler
        
        Public Event ProjectUnitRowDeleted As ProjectUnitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectUnitRow(ByVal row As ProjectUnitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProjectUnitRow(ByVal ProjectUnit_GUID As System.Guid, ByVal parentRegistrationUnitRowByRegistrationUnit_ProjectUnit_FK As RegistrationUnitRow, ByVal ProjectUnit_Name As String, ByVal ProjectUnit_Agency As String, ByVal ProjectUnit_Area As Double, ByVal ProjectUnit_AreaUnits As String, ByVal ProjectUnit_DateIn As Date, ByVal ProjectUnit_DateOut As Date, ByVal ProjectUnit_Grid As String, ByVal ProjectUnit_Objective As String, ByVal ProjectUnit_Description As String, ByVal ProjectUnit_CreateCode As String, ByVal ProjectUnit_Comment As String, ByVal ProjectUnit_UV1 As String, ByVal ProjectUnit_UV2 As String, ByVal ProjectUnit_UV3 As String) As ProjectUnitRow
            Dim rowProjectUnitRow As ProjectUnitRow = CType(Me.NewRow,ProjectUnitRow)
            Dim columnValuesArray() As Object = New Object() {ProjectUnit_GUID, parentRegistrationUnitRowByRegistrationUnit_ProjectUnit_FK(0), ProjectUnit_Name, ProjectUnit_Agency, ProjectUnit_Area, ProjectUnit_AreaUnits, ProjectUnit_DateIn, ProjectUnit_DateOut, ProjectUnit_Grid, ProjectUnit_Objective, ProjectUnit_Description, ProjectUnit_CreateCode, ProjectUnit_Comment, ProjectUnit_UV1, ProjectUnit_UV2, ProjectUnit_UV3}
            rowProjectUnitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectUnitRow)
            Return rowProjectUnitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProjectUnit_GUID(ByVal ProjectUnit_GUID As System.Guid) As ProjectUnitRow
            Return CType(Me.Rows.Find(New Object() {ProjectUnit_GUID}),ProjectUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectUnitDataTable = CType(MyBase.Clone,ProjectUnitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectUnitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProjectUnit_GUID = MyBase.Columns("ProjectUnit_GUID")
            Me.columnProjectUnit_RegistrationUnitGUID = MyBase.Columns("ProjectUnit_RegistrationUnitGUID")
            Me.columnProjectUnit_Name = MyBase.Columns("ProjectUnit_Name")
            Me.columnProjectUnit_Agency = MyBase.Columns("ProjectUnit_Agency")
            Me.columnProjectUnit_Area = MyBase.Columns("ProjectUnit_Area")
            Me.columnProjectUnit_AreaUnits = MyBase.Columns("ProjectUnit_AreaUnits")
            Me.columnProjectUnit_DateIn = MyBase.Columns("ProjectUnit_DateIn")
            Me.columnProjectUnit_DateOut = MyBase.Columns("ProjectUnit_DateOut")
            Me.columnProjectUnit_Grid = MyBase.Columns("ProjectUnit_Grid")
            Me.columnProjectUnit_Objective = MyBase.Columns("ProjectUnit_Objective")
            Me.columnProjectUnit_Description = MyBase.Columns("ProjectUnit_Description")
            Me.columnProjectUnit_CreateCode = MyBase.Columns("ProjectUnit_CreateCode")
            Me.columnProjectUnit_Comment = MyBase.Columns("ProjectUnit_Comment")
            Me.columnProjectUnit_UV1 = MyBase.Columns("ProjectUnit_UV1")
            Me.columnProjectUnit_UV2 = MyBase.Columns("ProjectUnit_UV2")
            Me.columnProjectUnit_UV3 = MyBase.Columns("ProjectUnit_UV3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProjectUnit_GUID = New Global.System.Data.DataColumn("ProjectUnit_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_GUID)
            Me.columnProjectUnit_RegistrationUnitGUID = New Global.System.Data.DataColumn("ProjectUnit_RegistrationUnitGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_RegistrationUnitGUID)
            Me.columnProjectUnit_Name = New Global.System.Data.DataColumn("ProjectUnit_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_Name)
            Me.columnProjectUnit_Agency = New Global.System.Data.DataColumn("ProjectUnit_Agency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_Agency)
            Me.columnProjectUnit_Area = New Global.System.Data.DataColumn("ProjectUnit_Area", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_Area)
            Me.columnProjectUnit_AreaUnits = New Global.System.Data.DataColumn("ProjectUnit_AreaUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_AreaUnits)
            Me.columnProjectUnit_DateIn = New Global.System.Data.DataColumn("ProjectUnit_DateIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_DateIn)
            Me.columnProjectUnit_DateOut = New Global.System.Data.DataColumn("ProjectUnit_DateOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_DateOut)
            Me.columnProjectUnit_Grid = New Global.System.Data.DataColumn("ProjectUnit_Grid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_Grid)
            Me.columnProjectUnit_Objective = New Global.System.Data.DataColumn("ProjectUnit_Objective", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_Objective)
            Me.columnProjectUnit_Description = New Global.System.Data.DataColumn("ProjectUnit_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_Description)
            Me.columnProjectUnit_CreateCode = New Global.System.Data.DataColumn("ProjectUnit_CreateCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_CreateCode)
            Me.columnProjectUnit_Comment = New Global.System.Data.DataColumn("ProjectUnit_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_Comment)
            Me.columnProjectUnit_UV1 = New Global.System.Data.DataColumn("ProjectUnit_UV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_UV1)
            Me.columnProjectUnit_UV2 = New Global.System.Data.DataColumn("ProjectUnit_UV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_UV2)
            Me.columnProjectUnit_UV3 = New Global.System.Data.DataColumn("ProjectUnit_UV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectUnit_UV3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProjectUnit_GUID}, true))
            Me.columnProjectUnit_GUID.AllowDBNull = false
            Me.columnProjectUnit_GUID.Unique = true
            Me.columnProjectUnit_RegistrationUnitGUID.AllowDBNull = false
            Me.columnProjectUnit_Name.AllowDBNull = false
            Me.columnProjectUnit_Name.MaxLength = 50
            Me.columnProjectUnit_Agency.MaxLength = 50
            Me.columnProjectUnit_AreaUnits.MaxLength = 50
            Me.columnProjectUnit_Grid.MaxLength = 255
            Me.columnProjectUnit_Objective.MaxLength = 1073741823
            Me.columnProjectUnit_Description.MaxLength = 1073741823
            Me.columnProjectUnit_CreateCode.MaxLength = 1073741823
            Me.columnProjectUnit_Comment.MaxLength = 1073741823
            Me.columnProjectUnit_UV1.MaxLength = 255
            Me.columnProjectUnit_UV2.MaxLength = 255
            Me.columnProjectUnit_UV3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectUnitRow() As ProjectUnitRow
            Return CType(Me.NewRow,ProjectUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectUnitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProjectUnitRowChangedEvent) Is Nothing) Then
                RaiseEvent ProjectUnitRowChanged(Me, New ProjectUnitRowChangeEvent(CType(e.Row,ProjectUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProjectUnitRowChangingEvent) Is Nothing) Then
                RaiseEvent ProjectUnitRowChanging(Me, New ProjectUnitRowChangeEvent(CType(e.Row,ProjectUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProjectUnitRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProjectUnitRowDeleted(Me, New ProjectUnitRowChangeEvent(CType(e.Row,ProjectUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProjectUnitRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProjectUnitRowDeleting(Me, New ProjectUnitRowChangeEvent(CType(e.Row,ProjectUnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProjectUnitRow(ByVal row As ProjectUnitRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PELTALINDataSet = New PELTALINDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProjectUnitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ProtocolDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProtocol_GUID As Global.System.Data.DataColumn
        
        Private columnProtocol_Name As Global.System.Data.DataColumn
        
        Private columnProtocol_Description As Global.System.Data.DataColumn
        
        Private columnProtocol_Production As Global.System.Data.DataColumn
        
        Private columnProtocol_Contact_GUID As Global.System.Data.DataColumn
        
        Private columnProtocol_Retired As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Protocol"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Protocol_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocol_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Protocol_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocol_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Protocol_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocol_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Protocol_ProductionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocol_Production
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Protocol_Contact_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocol_Contact_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Protocol_RetiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocol_Retired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProtocolRow
            Get
                Return CType(Me.Rows(index),ProtocolRow)
            End Get
        End Property
        
        Public Event ProtocolRowChanging As ProtocolRowChangeEventHandler
        
        Public Event ProtocolRowChanged As ProtocolRowChangeEventHandler
        
        Public Event ProtocolRowDeleting As ProtocolRowChangeEventHandler
        
        Public Event ProtocolRowDeleted As ProtocolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProtocolRow(ByVal row As ProtocolRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProtocolRow(ByVal Protocol_GUID As System.Guid, ByVal Protocol_Name As String, ByVal Protocol_Description As String, ByVal Protocol_Production As Boolean, ByVal parentLU_ContactRowByLU_Contact_Protocol_FK1 As LU_ContactRow, ByVal Protocol_Retired As Boolean) As ProtocolRow
            Dim rowProtocolRow As ProtocolRow = CType(Me.NewRow,ProtocolRow)
            Dim columnValuesArray() As Object = New Object() {Protocol_GUID, Protocol_Name, Protocol_Description, Protocol_Production, parentLU_ContactRowByLU_Contact_Protocol_FK1(0), Protocol_Retired}
            rowProtocolRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProtocolRow)
            Return rowProtocolRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProtocol_GUID(ByVal Protocol_GUID As System.Guid) As ProtocolRow
            Return CType(Me.Rows.Find(New Object() {Protocol_GUID}),ProtocolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProtocolDataTable = CType(MyBase.Clone,ProtocolDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProtocolDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProtocol_GUID = MyBase.Columns("Protocol_GUID")
            Me.columnProtocol_Name = MyBase.Columns("Protocol_Name")
            Me.columnProtocol_Description = MyBase.Columns("Protocol_Description")
            Me.columnProtocol_Production = MyBase.Columns("Protocol_Production")
            Me.columnProtocol_Contact_GUID = MyBase.Columns("Protocol_Contact_GUID")
            Me.columnProtocol_Retired = MyBase.Columns("Protocol_Retired")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProtocol_GUID = New Global.System.Data.DataColumn("Protocol_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocol_GUID)
            Me.columnProtocol_Name = New Global.System.Data.DataColumn("Protocol_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocol_Name)
            Me.columnProtocol_Description = New Global.System.Data.DataColumn("Protocol_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocol_Description)
            Me.columnProtocol_Production = New Global.System.Data.DataColumn("Protocol_Production", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocol_Production)
            Me.columnProtocol_Contact_GUID = New Global.System.Data.DataColumn("Protocol_Contact_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocol_Contact_GUID)
            Me.columnProtocol_Retired = New Global.System.Data.DataColumn("Protocol_Retired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocol_Retired)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProtocol_GUID}, true))
            Me.columnProtocol_GUID.AllowDBNull = false
            Me.columnProtocol_GUID.Unique = true
            Me.columnProtocol_Name.AllowDBNull = false
            Me.columnProtocol_Name.MaxLength = 50
            Me.columnProtocol_Description.MaxLength = 4000
            Me.columnProtocol_Retired.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProtocolRow() As ProtocolRow
            Return CType(Me.NewRow,ProtocolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProtocolRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProtocolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProtocolRowChangedEvent) Is Nothing) Then
                RaiseEvent ProtocolRowChanged(Me, New ProtocolRowChangeEvent(CType(e.Row,ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProtocolRowChangingEvent) Is Nothing) Then
                RaiseEvent ProtocolRowChanging(Me, New ProtocolRowChangeEvent(CType(e.Row,ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProtocolRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProtocolRowDeleted(Me, New ProtocolRowChangeEvent(CType(e.Row,ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProtocolRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProtocolRowDeleting(Me, New ProtocolRowChangeEvent(CType(e.Row,ProtocolRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProtocolRow(ByVal row As ProtocolRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PELTALINDataSet = New PELTALINDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProtocolDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
