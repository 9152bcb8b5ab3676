Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LU_UnitDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LU_UnitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LU_UnitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LU_UnitRowChangedEvent) Is Nothing) Then
                RaiseEvent LU_UnitRowChanged(Me, New LU_UnitRowChangeEvent(CType(e.Row,LU_UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LU_UnitRowChangingEvent) Is Nothing) Then
                RaiseEvent LU_UnitRowChanging(Me, New LU_UnitRowChangeEvent(CType(e.Row,LU_UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LU_UnitRowDeletedEvent) Is Nothing) Then
                RaiseEvent LU_UnitRowDeleted(Me, New LU_UnitRowChangeEvent(CType(e.Row,LU_UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LU_UnitRowDeletingEvent) Is Nothing) Then
                RaiseEvent LU_UnitRowDeleting(Me, New LU_UnitRowChangeEvent(CType(e.Row,LU_UnitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLU_UnitRow(ByVal row As LU_UnitRow)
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
            attribute2.FixedValue = "LU_UnitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MacroPlotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMacroPlot_GUID As Global.System.Data.DataColumn
        
        Private columnMacroPlot_RegistrationUnit_GUID As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Name As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Purpose As Global.System.Data.DataColumn
        
        Private columnMacroPlot_LocatedBy As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Type As Global.System.Data.DataColumn
        
        Private columnMacroPlot_DD_Lat As Global.System.Data.DataColumn
        
        Private columnMacroPlot_DD_Long As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UTM_X As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UTM_Y As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UTMzone As Global.System.Data.DataColumn
        
        Private columnMacroPlot_PDOP As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Precision As Global.System.Data.DataColumn
        
        Private columnMacroPlot_DateIn As Global.System.Data.DataColumn
        
        Private columnMacroPlot_DateOut As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Elevation As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Azimuth As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Aspect As Global.System.Data.DataColumn
        
        Private columnMacroPlot_SlopeHill As Global.System.Data.DataColumn
        
        Private columnMacroPlot_SlopeTransect As Global.System.Data.DataColumn
        
        Private columnMacroPlot_StartPoint As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Directions As Global.System.Data.DataColumn
        
        Private columnMacroPlot_Comment As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV1 As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV2 As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV3 As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV4 As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV5 As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV6 As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV7 As Global.System.Data.DataColumn
        
        Private columnMacroPlot_UV8 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MacroPlot"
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
        Public ReadOnly Property MacroPlot_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_RegistrationUnit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_RegistrationUnit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_PurposeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Purpose
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_LocatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_LocatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_DD_LatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_DD_Lat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_DD_LongColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_DD_Long
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UTM_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UTM_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UTM_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UTM_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UTMzoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UTMzone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_PDOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_PDOP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_PrecisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Precision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_DateInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_DateIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_DateOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_DateOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_ElevationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Elevation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_AzimuthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Azimuth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_AspectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Aspect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_SlopeHillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_SlopeHill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_SlopeTransectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_SlopeTransect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_StartPointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_StartPoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_DirectionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Directions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MacroPlot_UV8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMacroPlot_UV8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MacroPlotRow
            Get
                Return CType(Me.Rows(index),MacroPlotRow)
            End Get
        End Property
        
        Public Event MacroPlotRowChanging As MacroPlotRowChangeEventHandler
        
        Public Event MacroPlotRowChanged As MacroPlotRowChangeEventHandler
        
        Public Event MacroPlotRowDeleting As MacroPlotRowChangeEventHandler
        
        Public Event MacroPlotRowDeleted As MacroPlotRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMacroPlotRow(ByVal row As MacroPlotRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMacroPlotRow(ByVal MacroPlot_GUID As System.Guid, ByVal MacroPlot_RegistrationUnit_GUID As System.Guid, ByVal MacroPlot_Name As String, ByVal MacroPlot_Purpose As String, ByVal MacroPlot_LocatedBy As String, ByVal MacroPlot_Type As String, ByVal MacroPlot_DD_Lat As Double, ByVal MacroPlot_DD_Long As Double, ByVal MacroPlot_UTM_X As Double, ByVal MacroPlot_UTM_Y As Double, ByVal MacroPlot_UTMzone As Integer, ByVal MacroPlot_PDOP As Double, ByVal MacroPlot_Precision As Double, ByVal MacroPlot_DateIn As Date, ByVal MacroPlot_DateOut As Date, ByVal MacroPlot_Elevation As Double, ByVal MacroPlot_Azimuth As Double, ByVal MacroPlot_Aspect As Double, ByVal MacroPlot_SlopeHill As Double, ByVal MacroPlot_SlopeTransect As Double, ByVal MacroPlot_StartPoint As String, ByVal MacroPlot_Directions As String, ByVal MacroPlot_Comment As String, ByVal MacroPlot_UV1 As String, ByVal MacroPlot_UV2 As String, ByVal MacroPlot_UV3 As String, ByVal MacroPlot_UV4 As String, ByVal MacroPlot_UV5 As String, ByVal MacroPlot_UV6 As String, ByVal MacroPlot_UV7 As String, ByVal MacroPlot_UV8 As String) As MacroPlotRow
            Dim rowMacroPlotRow As MacroPlotRow = CType(Me.NewRow,MacroPlotRow)
            Dim columnValuesArray() As Object = New Object() {MacroPlot_GUID, MacroPlot_RegistrationUnit_GUID, MacroPlot_Name, MacroPlot_Purpose, MacroPlot_LocatedBy, MacroPlot_Type, MacroPlot_DD_Lat, MacroPlot_DD_Long, MacroPlot_UTM_X, MacroPlot_UTM_Y, MacroPlot_UTMzone, MacroPlot_PDOP, MacroPlot_Precision, MacroPlot_DateIn, MacroPlot_DateOut, MacroPlot_Elevation, MacroPlot_Azimuth, MacroPlot_Aspect, MacroPlot_SlopeHill, MacroPlot_SlopeTransect, MacroPlot_StartPoint, MacroPlot_Directions, MacroPlot_Comment, MacroPlot_UV1, MacroPlot_UV2, MacroPlot_UV3, MacroPlot_UV4, MacroPlot_UV5, MacroPlot_UV6, MacroPlot_UV7, MacroPlot_UV8}
            rowMacroPlotRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMacroPlotRow)
            Return rowMacroPlotRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMacroPlot_GUID(ByVal MacroPlot_GUID As System.Guid) As MacroPlotRow
            Return CType(Me.Rows.Find(New Object() {MacroPlot_GUID}),MacroPlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MacroPlotDataTable = CType(MyBase.Clone,MacroPlotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MacroPlotDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMacroPlot_GUID = MyBase.Columns("MacroPlot_GUID")
            Me.columnMacroPlot_RegistrationUnit_GUID = MyBase.Columns("MacroPlot_RegistrationUnit_GUID")
            Me.columnMacroPlot_Name = MyBase.Columns("MacroPlot_Name")
            Me.columnMacroPlot_Purpose = MyBase.Columns("MacroPlot_Purpose")
            Me.columnMacroPlot_LocatedBy = MyBase.Columns("MacroPlot_LocatedBy")
            Me.columnMacroPlot_Type = MyBase.Columns("MacroPlot_Type")
            Me.columnMacroPlot_DD_Lat = MyBase.Columns("MacroPlot_DD_Lat")
            Me.columnMacroPlot_DD_Long = MyBase.Columns("MacroPlot_DD_Long")
            Me.columnMacroPlot_UTM_X = MyBase.Columns("MacroPlot_UTM_X")
            Me.columnMacroPlot_UTM_Y = MyBase.Columns("MacroPlot_UTM_Y")
            Me.columnMacroPlot_UTMzone = MyBase.Columns("MacroPlot_UTMzone")
            Me.columnMacroPlot_PDOP = MyBase.Columns("MacroPlot_PDOP")
            Me.columnMacroPlot_Precision = MyBase.Columns("MacroPlot_Precision")
            Me.columnMacroPlot_DateIn = MyBase.Columns("MacroPlot_DateIn")
            Me.columnMacroPlot_DateOut = MyBase.Columns("MacroPlot_DateOut")
            Me.columnMacroPlot_Elevation = MyBase.Columns("MacroPlot_Elevation")
            Me.columnMacroPlot_Azimuth = MyBase.Columns("MacroPlot_Azimuth")
            Me.columnMacroPlot_Aspect = MyBase.Columns("MacroPlot_Aspect")
            Me.columnMacroPlot_SlopeHill = MyBase.Columns("MacroPlot_SlopeHill")
            Me.columnMacroPlot_SlopeTransect = MyBase.Columns("MacroPlot_SlopeTransect")
            Me.columnMacroPlot_StartPoint = MyBase.Columns("MacroPlot_StartPoint")
            Me.columnMacroPlot_Directions = MyBase.Columns("MacroPlot_Directions")
            Me.columnMacroPlot_Comment = MyBase.Columns("MacroPlot_Comment")
            Me.columnMacroPlot_UV1 = MyBase.Columns("MacroPlot_UV1")
            Me.columnMacroPlot_UV2 = MyBase.Columns("MacroPlot_UV2")
            Me.columnMacroPlot_UV3 = MyBase.Columns("MacroPlot_UV3")
            Me.columnMacroPlot_UV4 = MyBase.Columns("MacroPlot_UV4")
            Me.columnMacroPlot_UV5 = MyBase.Columns("MacroPlot_UV5")
            Me.columnMacroPlot_UV6 = MyBase.Columns("MacroPlot_UV6")
            Me.columnMacroPlot_UV7 = MyBase.Columns("MacroPlot_UV7")
            Me.columnMacroPlot_UV8 = MyBase.Columns("MacroPlot_UV8")
        End Sub
        
    End Class
    
End Class
