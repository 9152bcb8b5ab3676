Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CandidatePlotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCandidatePlot_GUID = New Global.System.Data.DataColumn("CandidatePlot_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_GUID)
            Me.columnCandidatePlot_RegistrationUnitGUID = New Global.System.Data.DataColumn("CandidatePlot_RegistrationUnitGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_RegistrationUnitGUID)
            Me.columnCandidatePlot_ProjectUnit_GUID = New Global.System.Data.DataColumn("CandidatePlot_ProjectUnit_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_ProjectUnit_GUID)
            Me.columnCandidatePlot_Name = New Global.System.Data.DataColumn("CandidatePlot_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_Name)
            Me.columnCandidatePlot_UTM_X = New Global.System.Data.DataColumn("CandidatePlot_UTM_X", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_UTM_X)
            Me.columnCandidatePlot_UTM_Y = New Global.System.Data.DataColumn("CandidatePlot_UTM_Y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_UTM_Y)
            Me.columnCandidatePlot_UTMzone = New Global.System.Data.DataColumn("CandidatePlot_UTMzone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_UTMzone)
            Me.columnCandidatePlot_CreateDate = New Global.System.Data.DataColumn("CandidatePlot_CreateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_CreateDate)
            Me.columnCandidatePlot_DNBRpoint = New Global.System.Data.DataColumn("CandidatePlot_DNBRpoint", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_DNBRpoint)
            Me.columnCandidatePlot_DNBRmean = New Global.System.Data.DataColumn("CandidatePlot_DNBRmean", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_DNBRmean)
            Me.columnCandidatePlot_DBNRmin = New Global.System.Data.DataColumn("CandidatePlot_DBNRmin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_DBNRmin)
            Me.columnCandidatePlot_DNBRmax = New Global.System.Data.DataColumn("CandidatePlot_DNBRmax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_DNBRmax)
            Me.columnCandidatePlot_Accept = New Global.System.Data.DataColumn("CandidatePlot_Accept", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_Accept)
            Me.columnCandidatePlot_Reject = New Global.System.Data.DataColumn("CandidatePlot_Reject", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_Reject)
            Me.columnCandidatePlot_RejectWhy = New Global.System.Data.DataColumn("CandidatePlot_RejectWhy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_RejectWhy)
            Me.columnCandidatePlot_Comment = New Global.System.Data.DataColumn("CandidatePlot_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_Comment)
            Me.columnCandidatePlot_UV1 = New Global.System.Data.DataColumn("CandidatePlot_UV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_UV1)
            Me.columnCandidatePlot_UV2 = New Global.System.Data.DataColumn("CandidatePlot_UV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_UV2)
            Me.columnCandidatePlot_UV3 = New Global.System.Data.DataColumn("CandidatePlot_UV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCandidatePlot_UV3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCandidatePlot_GUID}, true))
            Me.columnCandidatePlot_GUID.AllowDBNull = false
            Me.columnCandidatePlot_GUID.Unique = true
            Me.columnCandidatePlot_RegistrationUnitGUID.AllowDBNull = false
            Me.columnCandidatePlot_ProjectUnit_GUID.AllowDBNull = false
            Me.columnCandidatePlot_Name.AllowDBNull = false
            Me.columnCandidatePlot_Name.MaxLength = 50
            Me.columnCandidatePlot_UTM_X.AllowDBNull = false
            Me.columnCandidatePlot_UTM_Y.AllowDBNull = false
            Me.columnCandidatePlot_Accept.AllowDBNull = false
            Me.columnCandidatePlot_Reject.AllowDBNull = false
            Me.columnCandidatePlot_RejectWhy.MaxLength = 255
            Me.columnCandidatePlot_Comment.MaxLength = 4000
            Me.columnCandidatePlot_UV1.MaxLength = 255
            Me.columnCandidatePlot_UV2.MaxLength = 255
            Me.columnCandidatePlot_UV3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCandidatePlotRow() As CandidatePlotRow
            Return CType(Me.NewRow,CandidatePlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CandidatePlotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CandidatePlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CandidatePlotRowChangedEvent) Is Nothing) Then
                RaiseEvent CandidatePlotRowChanged(Me, New CandidatePlotRowChangeEvent(CType(e.Row,CandidatePlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CandidatePlotRowChangingEvent) Is Nothing) Then
                RaiseEvent CandidatePlotRowChanging(Me, New CandidatePlotRowChangeEvent(CType(e.Row,CandidatePlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CandidatePlotRowDeletedEvent) Is Nothing) Then
                RaiseEvent CandidatePlotRowDeleted(Me, New CandidatePlotRowChangeEvent(CType(e.Row,CandidatePlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CandidatePlotRowDeletingEvent) Is Nothing) Then
                RaiseEvent CandidatePlotRowDeleting(Me, New CandidatePlotRowChangeEvent(CType(e.Row,CandidatePlotRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCandidatePlotRow(ByVal row As CandidatePlotRow)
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
            attribute2.FixedValue = "CandidatePlotDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FuelConstants_FWDDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnFWDFuConSt As Global.System.Data.DataColumn
        
        Private columnQMD1 As Global.System.Data.DataColumn
        
        Private columnQMD10 As Global.System.Data.DataColumn
        
        Private columnQMD100 As Global.System.Data.DataColumn
        
        Private columnNHC1 As Global.System.Data.DataColumn
        
        Private columnNHC10 As Global.System.Data.DataColumn
        
        Private columnNHC100 As Global.System.Data.DataColumn
        
        Private columnSG1 As Global.System.Data.DataColumn
        
        Private columnSG10 As Global.System.Data.DataColumn
        
        Private columnSG100 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FuelConstants_FWD"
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
        Public ReadOnly Property FWDFuConStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFWDFuConSt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QMD1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQMD1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QMD10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQMD10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property QMD100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnQMD100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NHC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNHC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NHC10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNHC10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NHC100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNHC100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SG1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SG10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SG100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSG100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FuelConstants_FWDRow
            Get
                Return CType(Me.Rows(index),FuelConstants_FWDRow)
            End Get
        End Property
        
        Public Event FuelConstants_FWDRowChanging As FuelConstants_FWDRowChangeEventHandler
        
        Public Event FuelConstants_FWDRowChanged As FuelConstants_FWDRowChangeEventHandler
        
        Public Event FuelConstants_FWDRowDeleting As FuelConstants_FWDRowChangeEventHandler
        
        Public Event FuelConstants_FWDRowDeleted As FuelConstants_FWDRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFuelConstants_FWDRow(ByVal row As FuelConstants_FWDRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFuelConstants_FWDRow(ByVal FWDFuConSt As String, ByVal QMD1 As Double, ByVal QMD10 As Double, ByVal QMD100 As Double, ByVal NHC1 As Double, ByVal NHC10 As Double, ByVal NHC100 As Double, ByVal SG1 As Double, ByVal SG10 As Double, ByVal SG100 As Double) As FuelConstants_FWDRow
            Dim rowFuelConstants_FWDRow As FuelConstants_FWDRow = CType(Me.NewRow,FuelConstants_FWDRow)
            Dim columnValuesArray() As Object = New Object() {FWDFuConSt, QMD1, QMD10, QMD100, NHC1, NHC10, NHC100, SG1, SG10, SG100}
            rowFuelConstants_FWDRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFuelConstants_FWDRow)
            Return rowFuelConstants_FWDRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFWDFuConSt(ByVal FWDFuConSt As String) As FuelConstants_FWDRow
            Return CType(Me.Rows.Find(New Object() {FWDFuConSt}),FuelConstants_FWDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FuelConstants_FWDDataTable = CType(MyBase.Clone,FuelConstants_FWDDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FuelConstants_FWDDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFWDFuConSt = MyBase.Columns("FWDFuConSt")
            Me.columnQMD1 = MyBase.Columns("QMD1")
            Me.columnQMD10 = MyBase.Columns("QMD10")
            Me.columnQMD100 = MyBase.Columns("QMD100")
            Me.columnNHC1 = MyBase.Columns("NHC1")
            Me.columnNHC10 = MyBase.Columns("NHC10")
            Me.columnNHC100 = MyBase.Columns("NHC100")
            Me.columnSG1 = MyBase.Columns("SG1")
            Me.columnSG10 = MyBase.Columns("SG10")
            Me.columnSG100 = MyBase.Columns("SG100")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFWDFuConSt = New Global.System.Data.DataColumn("FWDFuConSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFWDFuConSt)
            Me.columnQMD1 = New Global.System.Data.DataColumn("QMD1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQMD1)
            Me.columnQMD10 = New Global.System.Data.DataColumn("QMD10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQMD10)
            Me.columnQMD100 = New Global.System.Data.DataColumn("QMD100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQMD100)
            Me.columnNHC1 = New Global.System.Data.DataColumn("NHC1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNHC1)
            Me.columnNHC10 = New Global.System.Data.DataColumn("NHC10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNHC10)
            Me.columnNHC100 = New Global.System.Data.DataColumn("NHC100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNHC100)
            Me.columnSG1 = New Global.System.Data.DataColumn("SG1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG1)
            Me.columnSG10 = New Global.System.Data.DataColumn("SG10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG10)
            Me.columnSG100 = New Global.System.Data.DataColumn("SG100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSG100)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFWDFuConSt}, true))
            Me.columnFWDFuConSt.AllowDBNull = false
            Me.columnFWDFuConSt.Unique = true
            Me.columnFWDFuConSt.MaxLength = 50
            Me.columnQMD1.AllowDBNull = false
            Me.columnQMD10.AllowDBNull = false
            Me.columnQMD100.AllowDBNull = false
            Me.columnNHC1.AllowDBNull = false
            Me.columnNHC10.AllowDBNull = false
            Me.columnNHC100.AllowDBNull = false
            Me.columnSG1.AllowDBNull = false
            Me.columnSG10.AllowDBNull = false
            Me.columnSG100.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFuelConstants_FWDRow() As FuelConstants_FWDRow
            Return CType(Me.NewRow,FuelConstants_FWDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelConstants_FWDRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelConstants_FWDRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FuelConstants_FWDRowChangedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_FWDRowChanged(Me, New FuelConstants_FWDRowChangeEvent(CType(e.Row,FuelConstants_FWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FuelConstants_FWDRowChangingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_FWDRowChanging(Me, New FuelConstants_FWDRowChangeEvent(CType(e.Row,FuelConstants_FWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FuelConstants_FWDRowDeletedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_FWDRowDeleted(Me, New FuelConstants_FWDRowChangeEvent(CType(e.Row,FuelConstants_FWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FuelConstants_FWDRowDeletingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_FWDRowDeleting(Me, New FuelConstants_FWDRowChangeEvent(CType(e.Row,FuelConstants_FWDRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFuelConstants_FWDRow(ByVal row As FuelConstants_FWDRow)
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
            attribute2.FixedValue = "FuelConstants_FWDDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FuelConstants_VegDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVegFuCon As Global.System.Data.DataColumn
        
        Private columnVegBD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FuelConstants_Veg"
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
        Public ReadOnly Property VegFuConColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVegFuCon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VegBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVegBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FuelConstants_VegRow
            Get
                Return CType(Me.Rows(index),FuelConstants_VegRow)
            End Get
        End Property
        
        Public Event FuelConstants_VegRowChanging As FuelConstants_VegRowChangeEventHandler
        
    End Class
    
End Class
