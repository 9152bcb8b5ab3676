Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Schema_VersionDataTable
        Inherits Global.System.Data.DataTable
        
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
            attribute2.FixedValue = "Schema_VersionDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FuelConstants_DLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDLFuConSt As Global.System.Data.DataColumn
        
        Private columnLittBD As Global.System.Data.DataColumn
        
        Private columnDuffBD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FuelConstants_DL"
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
        Public ReadOnly Property DLFuConStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDLFuConSt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LittBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLittBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DuffBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDuffBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FuelConstants_DLRow
            Get
                Return CType(Me.Rows(index),FuelConstants_DLRow)
            End Get
        End Property
        
        Public Event FuelConstants_DLRowChanging As FuelConstants_DLRowChangeEventHandler
        
        Public Event FuelConstants_DLRowChanged As FuelConstants_DLRowChangeEventHandler
        
        Public Event FuelConstants_DLRowDeleting As FuelConstants_DLRowChangeEventHandler
        
        Public Event FuelConstants_DLRowDeleted As FuelConstants_DLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFuelConstants_DLRow(ByVal row As FuelConstants_DLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFuelConstants_DLRow(ByVal DLFuConSt As String, ByVal LittBD As Double, ByVal DuffBD As Double) As FuelConstants_DLRow
            Dim rowFuelConstants_DLRow As FuelConstants_DLRow = CType(Me.NewRow,FuelConstants_DLRow)
            Dim columnValuesArray() As Object = New Object() {DLFuConSt, LittBD, DuffBD}
            rowFuelConstants_DLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFuelConstants_DLRow)
            Return rowFuelConstants_DLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDLFuConSt(ByVal DLFuConSt As String) As FuelConstants_DLRow
            Return CType(Me.Rows.Find(New Object() {DLFuConSt}),FuelConstants_DLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FuelConstants_DLDataTable = CType(MyBase.Clone,FuelConstants_DLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FuelConstants_DLDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDLFuConSt = MyBase.Columns("DLFuConSt")
            Me.columnLittBD = MyBase.Columns("LittBD")
            Me.columnDuffBD = MyBase.Columns("DuffBD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDLFuConSt = New Global.System.Data.DataColumn("DLFuConSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDLFuConSt)
            Me.columnLittBD = New Global.System.Data.DataColumn("LittBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLittBD)
            Me.columnDuffBD = New Global.System.Data.DataColumn("DuffBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDuffBD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDLFuConSt}, true))
            Me.columnDLFuConSt.AllowDBNull = false
            Me.columnDLFuConSt.Unique = true
            Me.columnDLFuConSt.MaxLength = 50
            Me.columnLittBD.AllowDBNull = false
            Me.columnDuffBD.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFuelConstants_DLRow() As FuelConstants_DLRow
            Return CType(Me.NewRow,FuelConstants_DLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelConstants_DLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelConstants_DLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FuelConstants_DLRowChangedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_DLRowChanged(Me, New FuelConstants_DLRowChangeEvent(CType(e.Row,FuelConstants_DLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FuelConstants_DLRowChangingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_DLRowChanging(Me, New FuelConstants_DLRowChangeEvent(CType(e.Row,FuelConstants_DLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FuelConstants_DLRowDeletedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_DLRowDeleted(Me, New FuelConstants_DLRowChangeEvent(CType(e.Row,FuelConstants_DLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FuelConstants_DLRowDeletingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_DLRowDeleting(Me, New FuelConstants_DLRowChangeEvent(CType(e.Row,FuelConstants_DLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFuelConstants_DLRow(ByVal row As FuelConstants_DLRow)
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
            attribute2.FixedValue = "FuelConstants_DLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FuelConstants_CWDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCWDFuConSt As Global.System.Data.DataColumn
        
        Private columnSGTh1 As Global.System.Data.DataColumn
        
        Private columnSGTh2 As Global.System.Data.DataColumn
        
        Private columnSGTh3 As Global.System.Data.DataColumn
        
        Private columnSGTh4 As Global.System.Data.DataColumn
        
        Private columnSGTh5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FuelConstants_CWD"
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
        Public ReadOnly Property CWDFuConStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCWDFuConSt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGTh1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGTh1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGTh2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGTh2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGTh3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGTh3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGTh4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGTh4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SGTh5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSGTh5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FuelConstants_CWDRow
            Get
                Return CType(Me.Rows(index),FuelConstants_CWDRow)
            End Get
        End Property
        
        Public Event FuelConstants_CWDRowChanging As FuelConstants_CWDRowChangeEventHandler
        
        Public Event FuelConstants_CWDRowChanged As FuelConstants_CWDRowChangeEventHandler
        
        Public Event FuelConstants_CWDRowDeleting As FuelConstants_CWDRowChangeEventHandler
        
        Public Event FuelConstants_CWDRowDeleted As FuelConstants_CWDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFuelConstants_CWDRow(ByVal row As FuelConstants_CWDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFuelConstants_CWDRow(ByVal CWDFuConSt As String, ByVal SGTh1 As Double, ByVal SGTh2 As Double, ByVal SGTh3 As Double, ByVal SGTh4 As Double, ByVal SGTh5 As Double) As FuelConstants_CWDRow
            Dim rowFuelConstants_CWDRow As FuelConstants_CWDRow = CType(Me.NewRow,FuelConstants_CWDRow)
            Dim columnValuesArray() As Object = New Object() {CWDFuConSt, SGTh1, SGTh2, SGTh3, SGTh4, SGTh5}
            rowFuelConstants_CWDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFuelConstants_CWDRow)
            Return rowFuelConstants_CWDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCWDFuConSt(ByVal CWDFuConSt As String) As FuelConstants_CWDRow
            Return CType(Me.Rows.Find(New Object() {CWDFuConSt}),FuelConstants_CWDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FuelConstants_CWDDataTable = CType(MyBase.Clone,FuelConstants_CWDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FuelConstants_CWDDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCWDFuConSt = MyBase.Columns("CWDFuConSt")
            Me.columnSGTh1 = MyBase.Columns("SGTh1")
            Me.columnSGTh2 = MyBase.Columns("SGTh2")
            Me.columnSGTh3 = MyBase.Columns("SGTh3")
            Me.columnSGTh4 = MyBase.Columns("SGTh4")
            Me.columnSGTh5 = MyBase.Columns("SGTh5")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCWDFuConSt = New Global.System.Data.DataColumn("CWDFuConSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCWDFuConSt)
            Me.columnSGTh1 = New Global.System.Data.DataColumn("SGTh1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGTh1)
            Me.columnSGTh2 = New Global.System.Data.DataColumn("SGTh2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGTh2)
            Me.columnSGTh3 = New Global.System.Data.DataColumn("SGTh3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGTh3)
            Me.columnSGTh4 = New Global.System.Data.DataColumn("SGTh4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGTh4)
            Me.columnSGTh5 = New Global.System.Data.DataColumn("SGTh5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSGTh5)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCWDFuConSt}, true))
            Me.columnCWDFuConSt.AllowDBNull = false
            Me.columnCWDFuConSt.Unique = true
            Me.columnCWDFuConSt.MaxLength = 50
            Me.columnSGTh1.AllowDBNull = false
            Me.columnSGTh2.AllowDBNull = false
            Me.columnSGTh3.AllowDBNull = false
            Me.columnSGTh4.AllowDBNull = false
            Me.columnSGTh5.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFuelConstants_CWDRow() As FuelConstants_CWDRow
            Return CType(Me.NewRow,FuelConstants_CWDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelConstants_CWDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelConstants_CWDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FuelConstants_CWDRowChangedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_CWDRowChanged(Me, New FuelConstants_CWDRowChangeEvent(CType(e.Row,FuelConstants_CWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FuelConstants_CWDRowChangingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_CWDRowChanging(Me, New FuelConstants_CWDRowChangeEvent(CType(e.Row,FuelConstants_CWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FuelConstants_CWDRowDeletedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_CWDRowDeleted(Me, New FuelConstants_CWDRowChangeEvent(CType(e.Row,FuelConstants_CWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FuelConstants_CWDRowDeletingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_CWDRowDeleting(Me, New FuelConstants_CWDRowChangeEvent(CType(e.Row,FuelConstants_CWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFuelConstants_CWDRow(ByVal row As FuelConstants_CWDRow)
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
            attribute2.FixedValue = "FuelConstants_CWDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
