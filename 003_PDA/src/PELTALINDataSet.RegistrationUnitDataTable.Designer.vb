Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Reference_WebSiteDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReference_WebSiteRow() As Reference_WebSiteRow
            Return CType(Me.NewRow,Reference_WebSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reference_WebSiteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reference_WebSiteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Reference_WebSiteRowChanged(Me, New Reference_WebSiteRowChangeEvent(CType(e.Row,Reference_WebSiteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Reference_WebSiteRowChanging(Me, New Reference_WebSiteRowChangeEvent(CType(e.Row,Reference_WebSiteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Reference_WebSiteRowDeleted(Me, New Reference_WebSiteRowChangeEvent(CType(e.Row,Reference_WebSiteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Reference_WebSiteRowDeleting(Me, New Reference_WebSiteRowChangeEvent(CType(e.Row,Reference_WebSiteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReference_WebSiteRow(ByVal row As Reference_WebSiteRow)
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
            attribute2.FixedValue = "Reference_WebSiteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class RegistrationUnitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRegistrationUnit_GUID As Global.System.Data.DataColumn
        
        Private columnRegistrationUnit_Name As Global.System.Data.DataColumn
        
        Private columnRegistrationUnit_Comment As Global.System.Data.DataColumn
        
        Private columnRegistrationUnit_UV1 As Global.System.Data.DataColumn
        
        Private columnRegistrationUnit_UV2 As Global.System.Data.DataColumn
        
        Private columnRegistrationUnit_UV3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RegistrationUnit"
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
        Public ReadOnly Property RegistrationUnit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationUnit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrationUnit_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationUnit_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrationUnit_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationUnit_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrationUnit_UV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationUnit_UV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrationUnit_UV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationUnit_UV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegistrationUnit_UV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegistrationUnit_UV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RegistrationUnitRow
            Get
                Return CType(Me.Rows(index),RegistrationUnitRow)
            End Get
        End Property
        
        Public Event RegistrationUnitRowChanging As RegistrationUnitRowChangeEventHandler
        
        Public Event RegistrationUnitRowChanged As RegistrationUnitRowChangeEventHandler
        
        Public Event RegistrationUnitRowDeleting As RegistrationUnitRowChangeEventHandler
        
        Public Event RegistrationUnitRowDeleted As RegistrationUnitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRegistrationUnitRow(ByVal row As RegistrationUnitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRegistrationUnitRow(ByVal RegistrationUnit_GUID As System.Guid, ByVal RegistrationUnit_Name As String, ByVal RegistrationUnit_Comment As String, ByVal RegistrationUnit_UV1 As String, ByVal RegistrationUnit_UV2 As String, ByVal RegistrationUnit_UV3 As String) As RegistrationUnitRow
            Dim rowRegistrationUnitRow As RegistrationUnitRow = CType(Me.NewRow,RegistrationUnitRow)
            rowRegistrationUnitRow.ItemArray = New Object() {RegistrationUnit_GUID, RegistrationUnit_Name, RegistrationUnit_Comment, RegistrationUnit_UV1, RegistrationUnit_UV2, RegistrationUnit_UV3}
            Me.Rows.Add(rowRegistrationUnitRow)
            Return rowRegistrationUnitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRegistrationUnit_GUID(ByVal RegistrationUnit_GUID As System.Guid) As RegistrationUnitRow
            Return CType(Me.Rows.Find(New Object() {RegistrationUnit_GUID}),RegistrationUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RegistrationUnitDataTable = CType(MyBase.Clone,RegistrationUnitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RegistrationUnitDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRegistrationUnit_GUID = MyBase.Columns("RegistrationUnit_GUID")
            Me.columnRegistrationUnit_Name = MyBase.Columns("RegistrationUnit_Name")
            Me.columnRegistrationUnit_Comment = MyBase.Columns("RegistrationUnit_Comment")
            Me.columnRegistrationUnit_UV1 = MyBase.Columns("RegistrationUnit_UV1")
            Me.columnRegistrationUnit_UV2 = MyBase.Columns("RegistrationUnit_UV2")
            Me.columnRegistrationUnit_UV3 = MyBase.Columns("RegistrationUnit_UV3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRegistrationUnit_GUID = New Global.System.Data.DataColumn("RegistrationUnit_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationUnit_GUID)
            Me.columnRegistrationUnit_Name = New Global.System.Data.DataColumn("RegistrationUnit_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationUnit_Name)
            Me.columnRegistrationUnit_Comment = New Global.System.Data.DataColumn("RegistrationUnit_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationUnit_Comment)
            Me.columnRegistrationUnit_UV1 = New Global.System.Data.DataColumn("RegistrationUnit_UV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationUnit_UV1)
            Me.columnRegistrationUnit_UV2 = New Global.System.Data.DataColumn("RegistrationUnit_UV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationUnit_UV2)
            Me.columnRegistrationUnit_UV3 = New Global.System.Data.DataColumn("RegistrationUnit_UV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistrationUnit_UV3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRegistrationUnit_GUID}, true))
            Me.columnRegistrationUnit_GUID.AllowDBNull = false
            Me.columnRegistrationUnit_GUID.Unique = true
            Me.columnRegistrationUnit_Name.AllowDBNull = false
            Me.columnRegistrationUnit_Name.MaxLength = 50
            Me.columnRegistrationUnit_Comment.MaxLength = 4000
            Me.columnRegistrationUnit_UV1.MaxLength = 255
            Me.columnRegistrationUnit_UV2.MaxLength = 255
            Me.columnRegistrationUnit_UV3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRegistrationUnitRow() As RegistrationUnitRow
            Return CType(Me.NewRow,RegistrationUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RegistrationUnitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RegistrationUnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RegistrationUnitRowChanged(Me, New RegistrationUnitRowChangeEvent(CType(e.Row,RegistrationUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RegistrationUnitRowChanging(Me, New RegistrationUnitRowChangeEvent(CType(e.Row,RegistrationUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RegistrationUnitRowDeleted(Me, New RegistrationUnitRowChangeEvent(CType(e.Row,RegistrationUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RegistrationUnitRowDeleting(Me, New RegistrationUnitRowChangeEvent(CType(e.Row,RegistrationUnitRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRegistrationUnitRow(ByVal row As RegistrationUnitRow)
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
            attribute2.FixedValue = "RegistrationUnitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SampleAttributeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleAtt_GUID As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Method_GUID As Global.System.Data.DataColumn
        
        Private columnSampleAtt_FieldName As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Caption As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Order As Global.System.Data.DataColumn
        
        Private columnSampleAtt_ReadOnly As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Unit_GUID As Global.System.Data.DataColumn
        
        Private columnSampleAtt_DataType_GUID As Global.System.Data.DataColumn
        
        Private columnSampleAtt_DecimalPlaces As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Calculation As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Value_Default As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Value_Minimum As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Value_Maximum As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Value_Length As Global.System.Data.DataColumn
        
        Private columnSampleAtt_DisplayLength As Global.System.Data.DataColumn
        
        Private columnSampleAtt_AllowNull As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Visible As Global.System.Data.DataColumn
        
        Private columnSampleAtt_Description As Global.System.Data.DataColumn
        
        Private columnSampleAtt_DataLevel_GUID As Global.System.Data.DataColumn
        
        Private columnSampleAtt_LimitToList As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SampleAttribute"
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
        Public ReadOnly Property SampleAtt_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_Method_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Method_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_FieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_FieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_CaptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Caption
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_OrderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Order
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_ReadOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_ReadOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_Unit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Unit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_DataType_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_DataType_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_DecimalPlacesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_DecimalPlaces
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_CalculationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Calculation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_Value_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Value_Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_Value_MinimumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Value_Minimum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_Value_MaximumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Value_Maximum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_Value_LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Value_Length
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_DisplayLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_DisplayLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_AllowNullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_AllowNull
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Visible
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_DataLevel_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_DataLevel_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleAtt_LimitToListColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleAtt_LimitToList
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SampleAttributeRow
            Get
                Return CType(Me.Rows(index),SampleAttributeRow)
            End Get
        End Property
        
        Public Event SampleAttributeRowChanging As SampleAttributeRowChangeEventHandler
        
        Public Event SampleAttributeRowChanged As SampleAttributeRowChangeEventHandler
        
        Public Event SampleAttributeRowDeleting As SampleAttributeRowChangeEventHandler
        
        Public Event SampleAttributeRowDeleted As SampleAttributeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSampleAttributeRow(ByVal row As SampleAttributeRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
