Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LU_MacroPlot_TypeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LU_MacroPlot_TypeRowDeletingEvent) Is Nothing) Then
                RaiseEvent LU_MacroPlot_TypeRowDeleting(Me, New LU_MacroPlot_TypeRowChangeEvent(CType(e.Row,LU_MacroPlot_TypeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_MacroPlot_TypeRow(ByVal row As LU_MacroPlot_TypeRow)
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
            attribute2.FixedValue = "LU_MacroPlot_TypeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class LU_ShapeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_Shape_GUID As Global.System.Data.DataColumn
        
        Private columnLU_Shape_Name As Global.System.Data.DataColumn
        
        Private columnLU_Shape_Shape As Global.System.Data.DataColumn
        
        Private columnLU_Shape_bLength As Global.System.Data.DataColumn
        
        Private columnLU_Shape_bWidth As Global.System.Data.DataColumn
        
        Private columnLU_Shape_bRadius As Global.System.Data.DataColumn
        
        Private columnLU_Shape_bHeight As Global.System.Data.DataColumn
        
        Private columnLU_Shape_Description As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_Shape"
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
        Public ReadOnly Property LU_Shape_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Shape_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Shape_ShapeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_Shape
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Shape_bLengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_bLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Shape_bWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_bWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Shape_bRadiusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_bRadius
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Shape_bHeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_bHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Shape_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Shape_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Items(ByVal index As Integer) As LU_ShapeRow
            Get
                Return CType(Me.Rows(index),LU_ShapeRow)
            End Get
        End Property
        
        Public Event LU_ShapeRowChanging As LU_ShapeRowChangeEventHandler
        
        Public Event LU_ShapeRowChanged As LU_ShapeRowChangeEventHandler
        
        Public Event LU_ShapeRowDeleting As LU_ShapeRowChangeEventHandler
        
        Public Event LU_ShapeRowDeleted As LU_ShapeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_ShapeRow(ByVal row As LU_ShapeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_ShapeRow(ByVal LU_Shape_GUID As Global.System.Guid, ByVal LU_Shape_Name As String, ByVal LU_Shape_Shape As String, ByVal LU_Shape_bLength As Boolean, ByVal LU_Shape_bWidth As Boolean, ByVal LU_Shape_bRadius As Boolean, ByVal LU_Shape_bHeight As Boolean, ByVal LU_Shape_Description As String) As LU_ShapeRow
            Dim rowLU_ShapeRow As LU_ShapeRow = CType(Me.NewRow,LU_ShapeRow)
            Dim columnValuesArray() As Object = New Object() {LU_Shape_GUID, LU_Shape_Name, LU_Shape_Shape, LU_Shape_bLength, LU_Shape_bWidth, LU_Shape_bRadius, LU_Shape_bHeight, LU_Shape_Description}
            rowLU_ShapeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_ShapeRow)
            Return rowLU_ShapeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_Shape_GUID(ByVal LU_Shape_GUID As Global.System.Guid) As LU_ShapeRow
            Return CType(Me.Rows.Find(New Object() {LU_Shape_GUID}),LU_ShapeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_ShapeDataTable = CType(MyBase.Clone,LU_ShapeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_ShapeDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_Shape_GUID = MyBase.Columns("LU_Shape_GUID")
            Me.columnLU_Shape_Name = MyBase.Columns("LU_Shape_Name")
            Me.columnLU_Shape_Shape = MyBase.Columns("LU_Shape_Shape")
            Me.columnLU_Shape_bLength = MyBase.Columns("LU_Shape_bLength")
            Me.columnLU_Shape_bWidth = MyBase.Columns("LU_Shape_bWidth")
            Me.columnLU_Shape_bRadius = MyBase.Columns("LU_Shape_bRadius")
            Me.columnLU_Shape_bHeight = MyBase.Columns("LU_Shape_bHeight")
            Me.columnLU_Shape_Description = MyBase.Columns("LU_Shape_Description")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_Shape_GUID = New Global.System.Data.DataColumn("LU_Shape_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_GUID)
            Me.columnLU_Shape_Name = New Global.System.Data.DataColumn("LU_Shape_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_Name)
            Me.columnLU_Shape_Shape = New Global.System.Data.DataColumn("LU_Shape_Shape", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_Shape)
            Me.columnLU_Shape_bLength = New Global.System.Data.DataColumn("LU_Shape_bLength", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_bLength)
            Me.columnLU_Shape_bWidth = New Global.System.Data.DataColumn("LU_Shape_bWidth", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_bWidth)
            Me.columnLU_Shape_bRadius = New Global.System.Data.DataColumn("LU_Shape_bRadius", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_bRadius)
            Me.columnLU_Shape_bHeight = New Global.System.Data.DataColumn("LU_Shape_bHeight", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_bHeight)
            Me.columnLU_Shape_Description = New Global.System.Data.DataColumn("LU_Shape_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Shape_Description)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_Shape_GUID}, true))
            Me.columnLU_Shape_GUID.AllowDBNull = false
            Me.columnLU_Shape_GUID.Unique = true
            Me.columnLU_Shape_Name.AllowDBNull = false
            Me.columnLU_Shape_Name.MaxLength = 50
            Me.columnLU_Shape_Shape.MaxLength = 50
            Me.columnLU_Shape_bLength.AllowDBNull = false
            Me.columnLU_Shape_bWidth.AllowDBNull = false
            Me.columnLU_Shape_bRadius.AllowDBNull = false
            Me.columnLU_Shape_bHeight.AllowDBNull = false
            Me.columnLU_Shape_Description.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_ShapeRow() As LU_ShapeRow
            Return CType(Me.NewRow,LU_ShapeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_ShapeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_ShapeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LU_ShapeRowChangedEvent) Is Nothing) Then
                RaiseEvent LU_ShapeRowChanged(Me, New LU_ShapeRowChangeEvent(CType(e.Row,LU_ShapeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LU_ShapeRowChangingEvent) Is Nothing) Then
                RaiseEvent LU_ShapeRowChanging(Me, New LU_ShapeRowChangeEvent(CType(e.Row,LU_ShapeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LU_ShapeRowDeletedEvent) Is Nothing) Then
                RaiseEvent LU_ShapeRowDeleted(Me, New LU_ShapeRowChangeEvent(CType(e.Row,LU_ShapeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LU_ShapeRowDeletingEvent) Is Nothing) Then
                RaiseEvent LU_ShapeRowDeleting(Me, New LU_ShapeRowChangeEvent(CType(e.Row,LU_ShapeRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_ShapeRow(ByVal row As LU_ShapeRow)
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
            attribute2.FixedValue = "LU_ShapeDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LU_UnitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLU_Unit_GUID As Global.System.Data.DataColumn
        
        Private columnLU_Unit_Name As Global.System.Data.DataColumn
        
        Private columnLU_Unit_Symbol As Global.System.Data.DataColumn
        
        Private columnLU_Unit_System As Global.System.Data.DataColumn
        
        Private columnLU_Unit_Description As Global.System.Data.DataColumn
        
        Private columnLU_Unit_Format As Global.System.Data.DataColumn
        
        Private columnLU_Unit_Type As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LU_Unit"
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
        Public ReadOnly Property LU_Unit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Unit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Unit_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Unit_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Unit_SymbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Unit_Symbol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Unit_SystemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Unit_System
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Unit_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Unit_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Unit_FormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Unit_Format
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LU_Unit_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLU_Unit_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Items(ByVal index As Integer) As LU_UnitRow
            Get
                Return CType(Me.Rows(index),LU_UnitRow)
            End Get
        End Property
        
        Public Event LU_UnitRowChanging As LU_UnitRowChangeEventHandler
        
        Public Event LU_UnitRowChanged As LU_UnitRowChangeEventHandler
        
        Public Event LU_UnitRowDeleting As LU_UnitRowChangeEventHandler
        
        Public Event LU_UnitRowDeleted As LU_UnitRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLU_UnitRow(ByVal row As LU_UnitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLU_UnitRow(ByVal LU_Unit_GUID As Global.System.Guid, ByVal LU_Unit_Name As String, ByVal LU_Unit_Symbol As String, ByVal LU_Unit_System As String, ByVal LU_Unit_Description As String, ByVal LU_Unit_Format As String, ByVal LU_Unit_Type As String) As LU_UnitRow
            Dim rowLU_UnitRow As LU_UnitRow = CType(Me.NewRow,LU_UnitRow)
            Dim columnValuesArray() As Object = New Object() {LU_Unit_GUID, LU_Unit_Name, LU_Unit_Symbol, LU_Unit_System, LU_Unit_Description, LU_Unit_Format, LU_Unit_Type}
            rowLU_UnitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLU_UnitRow)
            Return rowLU_UnitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLU_Unit_GUID(ByVal LU_Unit_GUID As Global.System.Guid) As LU_UnitRow
            Return CType(Me.Rows.Find(New Object() {LU_Unit_GUID}),LU_UnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LU_UnitDataTable = CType(MyBase.Clone,LU_UnitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LU_UnitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLU_Unit_GUID = MyBase.Columns("LU_Unit_GUID")
            Me.columnLU_Unit_Name = MyBase.Columns("LU_Unit_Name")
            Me.columnLU_Unit_Symbol = MyBase.Columns("LU_Unit_Symbol")
            Me.columnLU_Unit_System = MyBase.Columns("LU_Unit_System")
            Me.columnLU_Unit_Description = MyBase.Columns("LU_Unit_Description")
            Me.columnLU_Unit_Format = MyBase.Columns("LU_Unit_Format")
            Me.columnLU_Unit_Type = MyBase.Columns("LU_Unit_Type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLU_Unit_GUID = New Global.System.Data.DataColumn("LU_Unit_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Unit_GUID)
            Me.columnLU_Unit_Name = New Global.System.Data.DataColumn("LU_Unit_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Unit_Name)
            Me.columnLU_Unit_Symbol = New Global.System.Data.DataColumn("LU_Unit_Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Unit_Symbol)
            Me.columnLU_Unit_System = New Global.System.Data.DataColumn("LU_Unit_System", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Unit_System)
            Me.columnLU_Unit_Description = New Global.System.Data.DataColumn("LU_Unit_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Unit_Description)
            Me.columnLU_Unit_Format = New Global.System.Data.DataColumn("LU_Unit_Format", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Unit_Format)
            Me.columnLU_Unit_Type = New Global.System.Data.DataColumn("LU_Unit_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLU_Unit_Type)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLU_Unit_GUID}, true))
            Me.columnLU_Unit_GUID.AllowDBNull = false
            Me.columnLU_Unit_GUID.Unique = true
            Me.columnLU_Unit_Name.MaxLength = 50
            Me.columnLU_Unit_Symbol.MaxLength = 50
            Me.columnLU_Unit_System.MaxLength = 50
            Me.columnLU_Unit_Description.MaxLength = 255
            Me.columnLU_Unit_Format.MaxLength = 50
            Me.columnLU_Unit_Type.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLU_UnitRow() As LU_UnitRow
            Return CType(Me.NewRow,LU_UnitRow)
        End Function
        
    End Class
    
End Class
