Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class ProtocolVersionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnProtocolVersion_GUID As Global.System.Data.DataColumn
        
        Private columnProtocolVersion_Family_GUID As Global.System.Data.DataColumn
        
        Private columnProtocolVersion_Protocol_GUID As Global.System.Data.DataColumn
        
        Private columnProtocolVersion_Description As Global.System.Data.DataColumn
        
        Private columnProtocolVersion_TimeStamp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProtocolVersion"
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
        Public ReadOnly Property ProtocolVersion_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocolVersion_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtocolVersion_Family_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocolVersion_Family_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtocolVersion_Protocol_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocolVersion_Protocol_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtocolVersion_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocolVersion_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProtocolVersion_TimeStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocolVersion_TimeStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProtocolVersionRow
            Get
                Return CType(Me.Rows(index),ProtocolVersionRow)
            End Get
        End Property
        
        Public Event ProtocolVersionRowChanging As ProtocolVersionRowChangeEventHandler
        
        Public Event ProtocolVersionRowChanged As ProtocolVersionRowChangeEventHandler
        
        Public Event ProtocolVersionRowDeleting As ProtocolVersionRowChangeEventHandler
        
        Public Event ProtocolVersionRowDeleted As ProtocolVersionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProtocolVersionRow(ByVal row As ProtocolVersionRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProtocolVersionRow(ByVal ProtocolVersion_GUID As System.Guid, ByVal ProtocolVersion_Family_GUID As System.Guid, ByVal parentProtocolRowByProtocol_ProtocolVersion_FK1 As ProtocolRow, ByVal ProtocolVersion_Description As String, ByVal ProtocolVersion_TimeStamp As Date) As ProtocolVersionRow
            Dim rowProtocolVersionRow As ProtocolVersionRow = CType(Me.NewRow,ProtocolVersionRow)
            Dim columnValuesArray() As Object = New Object() {ProtocolVersion_GUID, ProtocolVersion_Family_GUID, parentProtocolRowByProtocol_ProtocolVersion_FK1(0), ProtocolVersion_Description, ProtocolVersion_TimeStamp}
            rowProtocolVersionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProtocolVersionRow)
            Return rowProtocolVersionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByProtocolVersion_GUID(ByVal ProtocolVersion_GUID As System.Guid) As ProtocolVersionRow
            Return CType(Me.Rows.Find(New Object() {ProtocolVersion_GUID}),ProtocolVersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProtocolVersionDataTable = CType(MyBase.Clone,ProtocolVersionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProtocolVersionDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProtocolVersion_GUID = MyBase.Columns("ProtocolVersion_GUID")
            Me.columnProtocolVersion_Family_GUID = MyBase.Columns("ProtocolVersion_Family_GUID")
            Me.columnProtocolVersion_Protocol_GUID = MyBase.Columns("ProtocolVersion_Protocol_GUID")
            Me.columnProtocolVersion_Description = MyBase.Columns("ProtocolVersion_Description")
            Me.columnProtocolVersion_TimeStamp = MyBase.Columns("ProtocolVersion_TimeStamp")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProtocolVersion_GUID = New Global.System.Data.DataColumn("ProtocolVersion_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocolVersion_GUID)
            Me.columnProtocolVersion_Family_GUID = New Global.System.Data.DataColumn("ProtocolVersion_Family_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocolVersion_Family_GUID)
            Me.columnProtocolVersion_Protocol_GUID = New Global.System.Data.DataColumn("ProtocolVersion_Protocol_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocolVersion_Protocol_GUID)
            Me.columnProtocolVersion_Description = New Global.System.Data.DataColumn("ProtocolVersion_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocolVersion_Description)
            Me.columnProtocolVersion_TimeStamp = New Global.System.Data.DataColumn("ProtocolVersion_TimeStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocolVersion_TimeStamp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnProtocolVersion_GUID}, true))
            Me.columnProtocolVersion_GUID.AllowDBNull = false
            Me.columnProtocolVersion_GUID.Unique = true
            Me.columnProtocolVersion_Description.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProtocolVersionRow() As ProtocolVersionRow
            Return CType(Me.NewRow,ProtocolVersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProtocolVersionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProtocolVersionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ProtocolVersionRowChangedEvent) Is Nothing) Then
                RaiseEvent ProtocolVersionRowChanged(Me, New ProtocolVersionRowChangeEvent(CType(e.Row,ProtocolVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ProtocolVersionRowChangingEvent) Is Nothing) Then
                RaiseEvent ProtocolVersionRowChanging(Me, New ProtocolVersionRowChangeEvent(CType(e.Row,ProtocolVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProtocolVersionRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProtocolVersionRowDeleted(Me, New ProtocolVersionRowChangeEvent(CType(e.Row,ProtocolVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProtocolVersionRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProtocolVersionRowDeleting(Me, New ProtocolVersionRowChangeEvent(CType(e.Row,ProtocolVersionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProtocolVersionRow(ByVal row As ProtocolVersionRow)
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
            attribute2.FixedValue = "ProtocolVersionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Reference_BookDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBook_GUID As Global.System.Data.DataColumn
        
        Private columnBook_ShortName As Global.System.Data.DataColumn
        
        Private columnBook_Authors As Global.System.Data.DataColumn
        
        Private columnBook_Title As Global.System.Data.DataColumn
        
        Private columnBook_Edition As Global.System.Data.DataColumn
        
        Private columnBook_PublisherLocation As Global.System.Data.DataColumn
        
        Private columnBook_PublisherName As Global.System.Data.DataColumn
        
        Private columnBook_PublicationYear As Global.System.Data.DataColumn
        
        Private columnBook_Notes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Reference_Book"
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
        Public ReadOnly Property Book_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_ShortNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_ShortName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_AuthorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_Authors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_Title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_EditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_Edition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_PublisherLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_PublisherLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_PublisherNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_PublisherName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_PublicationYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_PublicationYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Book_NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBook_Notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Reference_BookRow
            Get
                Return CType(Me.Rows(index),Reference_BookRow)
            End Get
        End Property
        
        Public Event Reference_BookRowChanging As Reference_BookRowChangeEventHandler
        
        Public Event Reference_BookRowChanged As Reference_BookRowChangeEventHandler
        
        Public Event Reference_BookRowDeleting As Reference_BookRowChangeEventHandler
        
        Public Event Reference_BookRowDeleted As Reference_BookRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddReference_BookRow(ByVal row As Reference_BookRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddReference_BookRow(ByVal Book_GUID As System.Guid, ByVal Book_ShortName As String, ByVal Book_Authors As String, ByVal Book_Title As String, ByVal Book_Edition As String, ByVal Book_PublisherLocation As String, ByVal Book_PublisherName As String, ByVal Book_PublicationYear As Integer, ByVal Book_Notes As String) As Reference_BookRow
            Dim rowReference_BookRow As Reference_BookRow = CType(Me.NewRow,Reference_BookRow)
            Dim columnValuesArray() As Object = New Object() {Book_GUID, Book_ShortName, Book_Authors, Book_Title, Book_Edition, Book_PublisherLocation, Book_PublisherName, Book_PublicationYear, Book_Notes}
            rowReference_BookRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReference_BookRow)
            Return rowReference_BookRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBook_GUID(ByVal Book_GUID As System.Guid) As Reference_BookRow
            Return CType(Me.Rows.Find(New Object() {Book_GUID}),Reference_BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reference_BookDataTable = CType(MyBase.Clone,Reference_BookDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reference_BookDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBook_GUID = MyBase.Columns("Book_GUID")
            Me.columnBook_ShortName = MyBase.Columns("Book_ShortName")
            Me.columnBook_Authors = MyBase.Columns("Book_Authors")
            Me.columnBook_Title = MyBase.Columns("Book_Title")
            Me.columnBook_Edition = MyBase.Columns("Book_Edition")
            Me.columnBook_PublisherLocation = MyBase.Columns("Book_PublisherLocation")
            Me.columnBook_PublisherName = MyBase.Columns("Book_PublisherName")
            Me.columnBook_PublicationYear = MyBase.Columns("Book_PublicationYear")
            Me.columnBook_Notes = MyBase.Columns("Book_Notes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBook_GUID = New Global.System.Data.DataColumn("Book_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_GUID)
            Me.columnBook_ShortName = New Global.System.Data.DataColumn("Book_ShortName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_ShortName)
            Me.columnBook_Authors = New Global.System.Data.DataColumn("Book_Authors", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_Authors)
            Me.columnBook_Title = New Global.System.Data.DataColumn("Book_Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_Title)
            Me.columnBook_Edition = New Global.System.Data.DataColumn("Book_Edition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_Edition)
            Me.columnBook_PublisherLocation = New Global.System.Data.DataColumn("Book_PublisherLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_PublisherLocation)
            Me.columnBook_PublisherName = New Global.System.Data.DataColumn("Book_PublisherName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_PublisherName)
            Me.columnBook_PublicationYear = New Global.System.Data.DataColumn("Book_PublicationYear", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_PublicationYear)
            Me.columnBook_Notes = New Global.System.Data.DataColumn("Book_Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBook_Notes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBook_GUID}, true))
            Me.columnBook_GUID.AllowDBNull = false
            Me.columnBook_GUID.Unique = true
            Me.columnBook_ShortName.MaxLength = 50
            Me.columnBook_Authors.MaxLength = 500
            Me.columnBook_Title.MaxLength = 500
            Me.columnBook_Edition.MaxLength = 50
            Me.columnBook_PublisherLocation.MaxLength = 200
            Me.columnBook_PublisherName.MaxLength = 200
            Me.columnBook_Notes.MaxLength = 4000
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewReference_BookRow() As Reference_BookRow
            Return CType(Me.NewRow,Reference_BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reference_BookRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reference_BookRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Reference_BookRowChangedEvent) Is Nothing) Then
                RaiseEvent Reference_BookRowChanged(Me, New Reference_BookRowChangeEvent(CType(e.Row,Reference_BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Reference_BookRowChangingEvent) Is Nothing) Then
                RaiseEvent Reference_BookRowChanging(Me, New Reference_BookRowChangeEvent(CType(e.Row,Reference_BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Reference_BookRowDeletedEvent) Is Nothing) Then
                RaiseEvent Reference_BookRowDeleted(Me, New Reference_BookRowChangeEvent(CType(e.Row,Reference_BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Reference_BookRowDeletingEvent) Is Nothing) Then
                RaiseEvent Reference_BookRowDeleting(Me, New Reference_BookRowChangeEvent(CType(e.Row,Reference_BookRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveReference_BookRow(ByVal row As Reference_BookRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
