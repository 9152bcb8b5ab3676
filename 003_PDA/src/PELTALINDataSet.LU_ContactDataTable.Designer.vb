Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LocalSpeciesDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLocalSpeciesRow() As LocalSpeciesRow
            Return CType(Me.NewRow,LocalSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LocalSpeciesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LocalSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LocalSpeciesRowChanged(Me, New LocalSpeciesRowChangeEvent(CType(e.Row,LocalSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LocalSpeciesRowChanging(Me, New LocalSpeciesRowChangeEvent(CType(e.Row,LocalSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LocalSpeciesRowDeleted(Me, New LocalSpeciesRowChangeEvent(CType(e.Row,LocalSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LocalSpeciesRowDeleting(Me, New LocalSpeciesRowChangeEvent(CType(e.Row,LocalSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLocalSpeciesRow(ByVal row As LocalSpeciesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PELTALINDataSet = New PELTALINDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LocalSpeciesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LU_ContactDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_Contact_GUID As Global.System.Data.DataColumn
        
        Private columnLU_Contact_Name As Global.System.Data.DataColumn
        
        Private columnLU_Contact_Title As Global.System.Data.DataColumn
        
        Private columnLU_Contact_Email As Global.System.Data.DataColumn
        
        Private columnLU_Contact_Phone As Global.System.Data.DataColumn
        
        Private columnLU_Contact_Address As Global.System.Data.DataColumn
        
        Private columnLU_Contact_URL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_Contact"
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
        Public ReadOnly Property LU_Contact_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Contact_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Contact_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Contact_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Contact_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Contact_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Contact_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Contact_Email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Contact_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Contact_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Contact_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Contact_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Contact_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Contact_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LU_ContactRow
            Get
                Return CType(Me.Rows(index),LU_ContactRow)
            End Get
        End Property
        
        Public Event LU_ContactRowChanging As LU_ContactRowChangeEventHandler
        
        Public Event LU_ContactRowChanged As LU_ContactRowChangeEventHandler
        
        Public Event LU_ContactRowDeleting As LU_ContactRowChangeEventHandler
        
        Public Event LU_ContactRowDeleted As LU_ContactRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_ContactRow(ByVal row As LU_ContactRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_ContactRow(ByVal LU_Contact_GUID As System.Guid, ByVal LU_Contact_Name As String, ByVal LU_Contact_Title As String, ByVal LU_Contact_Email As String, ByVal LU_Contact_Phone As String, ByVal LU_Contact_Address As String, ByVal LU_Contact_URL As String) As LU_ContactRow
            Dim rowLU_ContactRow As LU_ContactRow = CType(Me.NewRow,LU_ContactRow)
            Dim columnValuesArray() As Object = New Object() {LU_Contact_GUID, LU_Contact_Name, LU_Contact_Title, LU_Contact_Email, LU_Contact_Phone, LU_Contact_Address, LU_Contact_URL}
            rowLU_ContactRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_ContactRow)
            Return rowLU_ContactRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_Contact_GUID(ByVal LU_Contact_GUID As System.Guid) As LU_ContactRow
            Return CType(Me.Rows.Find(New Object() {LU_Contact_GUID}),LU_ContactRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_ContactDataTable = CType(MyBase.Clone,LU_ContactDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_ContactDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_Contact_GUID = MyBase.Columns("LU_Contact_GUID")
            Me.columnLU_Contact_Name = MyBase.Columns("LU_Contact_Name")
            Me.columnLU_Contact_Title = MyBase.Columns("LU_Contact_Title")
            Me.columnLU_Contact_Email = MyBase.Columns("LU_Contact_Email")
            Me.columnLU_Contact_Phone = MyBase.Columns("LU_Contact_Phone")
            Me.columnLU_Contact_Address = MyBase.Columns("LU_Contact_Address")
            Me.columnLU_Contact_URL = MyBase.Columns("LU_Contact_URL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_Contact_GUID = New Global.System.Data.DataColumn("LU_Contact_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Contact_GUID)
            Me.columnLU_Contact_Name = New Global.System.Data.DataColumn("LU_Contact_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Contact_Name)
            Me.columnLU_Contact_Title = New Global.System.Data.DataColumn("LU_Contact_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Contact_Title)
            Me.columnLU_Contact_Email = New Global.System.Data.DataColumn("LU_Contact_Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Contact_Email)
            Me.columnLU_Contact_Phone = New Global.System.Data.DataColumn("LU_Contact_Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Contact_Phone)
            Me.columnLU_Contact_Address = New Global.System.Data.DataColumn("LU_Contact_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Contact_Address)
            Me.columnLU_Contact_URL = New Global.System.Data.DataColumn("LU_Contact_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Contact_URL)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_Contact_GUID}, true))
            Me.columnLU_Contact_GUID.AllowDBNull = false
            Me.columnLU_Contact_GUID.Unique = true
            Me.columnLU_Contact_Name.MaxLength = 200
            Me.columnLU_Contact_Title.MaxLength = 100
            Me.columnLU_Contact_Email.MaxLength = 100
            Me.columnLU_Contact_Phone.MaxLength = 50
            Me.columnLU_Contact_Address.MaxLength = 200
            Me.columnLU_Contact_URL.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_ContactRow() As LU_ContactRow
            Return CType(Me.NewRow,LU_ContactRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_ContactRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_ContactRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LU_ContactRowChanged(Me, New LU_ContactRowChangeEvent(CType(e.Row,LU_ContactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LU_ContactRowChanging(Me, New LU_ContactRowChangeEvent(CType(e.Row,LU_ContactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LU_ContactRowDeleted(Me, New LU_ContactRowChangeEvent(CType(e.Row,LU_ContactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LU_ContactRowDeleting(Me, New LU_ContactRowChangeEvent(CType(e.Row,LU_ContactRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_ContactRow(ByVal row As LU_ContactRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PELTALINDataSet = New PELTALINDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LU_ContactDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LU_DataLevelDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_DataLevel_GUID As Global.System.Data.DataColumn
        
        Private columnLU_DataLevel_Name As Global.System.Data.DataColumn
        
        Private columnLU_DataLevel_Description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_DataLevel"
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
        Public ReadOnly Property LU_DataLevel_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataLevel_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataLevel_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataLevel_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_DataLevel_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_DataLevel_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LU_DataLevelRow
            Get
                Return CType(Me.Rows(index),LU_DataLevelRow)
            End Get
        End Property
        
        Public Event LU_DataLevelRowChanging As LU_DataLevelRowChangeEventHandler
        
        Public Event LU_DataLevelRowChanged As LU_DataLevelRowChangeEventHandler
        
        Public Event LU_DataLevelRowDeleting As LU_DataLevelRowChangeEventHandler
        
        Public Event LU_DataLevelRowDeleted As LU_DataLevelRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_DataLevelRow(ByVal row As LU_DataLevelRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_DataLevelRow(ByVal LU_DataLevel_GUID As System.Guid, ByVal LU_DataLevel_Name As String, ByVal LU_DataLevel_Description As String) As LU_DataLevelRow
            Dim rowLU_DataLevelRow As LU_DataLevelRow = CType(Me.NewRow,LU_DataLevelRow)
            Dim columnValuesArray() As Object = New Object() {LU_DataLevel_GUID, LU_DataLevel_Name, LU_DataLevel_Description}
            rowLU_DataLevelRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_DataLevelRow)
            Return rowLU_DataLevelRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_DataLevel_GUID(ByVal LU_DataLevel_GUID As System.Guid) As LU_DataLevelRow
            Return CType(Me.Rows.Find(New Object() {LU_DataLevel_GUID}),LU_DataLevelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_DataLevelDataTable = CType(MyBase.Clone,LU_DataLevelDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_DataLevelDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_DataLevel_GUID = MyBase.Columns("LU_DataLevel_GUID")
            Me.columnLU_DataLevel_Name = MyBase.Columns("LU_DataLevel_Name")
            Me.columnLU_DataLevel_Description = MyBase.Columns("LU_DataLevel_Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_DataLevel_GUID = New Global.System.Data.DataColumn("LU_DataLevel_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataLevel_GUID)
            Me.columnLU_DataLevel_Name = New Global.System.Data.DataColumn("LU_DataLevel_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataLevel_Name)
            Me.columnLU_DataLevel_Description = New Global.System.Data.DataColumn("LU_DataLevel_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_DataLevel_Description)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_DataLevel_GUID}, true))
            Me.columnLU_DataLevel_GUID.AllowDBNull = false
            Me.columnLU_DataLevel_GUID.Unique = true
            Me.columnLU_DataLevel_Name.MaxLength = 50
            Me.columnLU_DataLevel_Description.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_DataLevelRow() As LU_DataLevelRow
            Return CType(Me.NewRow,LU_DataLevelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_DataLevelRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_DataLevelRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LU_DataLevelRowChanged(Me, New LU_DataLevelRowChangeEvent(CType(e.Row,LU_DataLevelRow), e.Action))
        End Sub
        
    End Class
    
End Class
