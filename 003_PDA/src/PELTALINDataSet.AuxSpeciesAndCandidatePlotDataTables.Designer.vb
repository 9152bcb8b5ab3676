Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AuxSpeciesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event AuxSpeciesRowDeleted As AuxSpeciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAuxSpeciesRow(ByVal row As AuxSpeciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAuxSpeciesRow( _
                    ByVal AuxSpecies_GUID As System.Guid,  _
                    ByVal AuxSpecies_RegistrationUnitGUID As System.Guid,  _
                    ByVal parentLU_LifeFormRowByLU_LifeForm_AuxSpecies_FK As LU_LifeFormRow,  _
                    ByVal AuxSpecies_Symbol As String,  _
                    ByVal AuxSpecies_ScientificName As String,  _
                    ByVal AuxSpecies_ITIS_TSN As Double,  _
                    ByVal AuxSpecies_Family As String,  _
                    ByVal AuxSpecies_Genus As String,  _
                    ByVal AuxSpecies_IsUnknown As Boolean,  _
                    ByVal AuxSpecies_IsUnlisted As Boolean,  _
                    ByVal AuxSpecies_NotBiological As Boolean) As AuxSpeciesRow
            Dim rowAuxSpeciesRow As AuxSpeciesRow = CType(Me.NewRow,AuxSpeciesRow)
            rowAuxSpeciesRow.ItemArray = New Object() {AuxSpecies_GUID, AuxSpecies_RegistrationUnitGUID, parentLU_LifeFormRowByLU_LifeForm_AuxSpecies_FK(0), AuxSpecies_Symbol, AuxSpecies_ScientificName, AuxSpecies_ITIS_TSN, AuxSpecies_Family, AuxSpecies_Genus, AuxSpecies_IsUnknown, AuxSpecies_IsUnlisted, AuxSpecies_NotBiological}
            Me.Rows.Add(rowAuxSpeciesRow)
            Return rowAuxSpeciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByAuxSpecies_GUID(ByVal AuxSpecies_GUID As System.Guid) As AuxSpeciesRow
            Return CType(Me.Rows.Find(New Object() {AuxSpecies_GUID}),AuxSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AuxSpeciesDataTable = CType(MyBase.Clone,AuxSpeciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AuxSpeciesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAuxSpecies_GUID = MyBase.Columns("AuxSpecies_GUID")
            Me.columnAuxSpecies_RegistrationUnitGUID = MyBase.Columns("AuxSpecies_RegistrationUnitGUID")
            Me.columnAuxSpecies_DefaultLifeFormGUID = MyBase.Columns("AuxSpecies_DefaultLifeFormGUID")
            Me.columnAuxSpecies_Symbol = MyBase.Columns("AuxSpecies_Symbol")
            Me.columnAuxSpecies_ScientificName = MyBase.Columns("AuxSpecies_ScientificName")
            Me.columnAuxSpecies_ITIS_TSN = MyBase.Columns("AuxSpecies_ITIS_TSN")
            Me.columnAuxSpecies_Family = MyBase.Columns("AuxSpecies_Family")
            Me.columnAuxSpecies_Genus = MyBase.Columns("AuxSpecies_Genus")
            Me.columnAuxSpecies_IsUnknown = MyBase.Columns("AuxSpecies_IsUnknown")
            Me.columnAuxSpecies_IsUnlisted = MyBase.Columns("AuxSpecies_IsUnlisted")
            Me.columnAuxSpecies_NotBiological = MyBase.Columns("AuxSpecies_NotBiological")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAuxSpecies_GUID = New Global.System.Data.DataColumn("AuxSpecies_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_GUID)
            Me.columnAuxSpecies_RegistrationUnitGUID = New Global.System.Data.DataColumn("AuxSpecies_RegistrationUnitGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_RegistrationUnitGUID)
            Me.columnAuxSpecies_DefaultLifeFormGUID = New Global.System.Data.DataColumn("AuxSpecies_DefaultLifeFormGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_DefaultLifeFormGUID)
            Me.columnAuxSpecies_Symbol = New Global.System.Data.DataColumn("AuxSpecies_Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_Symbol)
            Me.columnAuxSpecies_ScientificName = New Global.System.Data.DataColumn("AuxSpecies_ScientificName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_ScientificName)
            Me.columnAuxSpecies_ITIS_TSN = New Global.System.Data.DataColumn("AuxSpecies_ITIS_TSN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_ITIS_TSN)
            Me.columnAuxSpecies_Family = New Global.System.Data.DataColumn("AuxSpecies_Family", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_Family)
            Me.columnAuxSpecies_Genus = New Global.System.Data.DataColumn("AuxSpecies_Genus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_Genus)
            Me.columnAuxSpecies_IsUnknown = New Global.System.Data.DataColumn("AuxSpecies_IsUnknown", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_IsUnknown)
            Me.columnAuxSpecies_IsUnlisted = New Global.System.Data.DataColumn("AuxSpecies_IsUnlisted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_IsUnlisted)
            Me.columnAuxSpecies_NotBiological = New Global.System.Data.DataColumn("AuxSpecies_NotBiological", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuxSpecies_NotBiological)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAuxSpecies_GUID}, true))
            Me.columnAuxSpecies_GUID.AllowDBNull = false
            Me.columnAuxSpecies_GUID.Unique = true
            Me.columnAuxSpecies_RegistrationUnitGUID.AllowDBNull = false
            Me.columnAuxSpecies_DefaultLifeFormGUID.AllowDBNull = false
            Me.columnAuxSpecies_Symbol.MaxLength = 10
            Me.columnAuxSpecies_ScientificName.MaxLength = 255
            Me.columnAuxSpecies_Family.MaxLength = 255
            Me.columnAuxSpecies_Genus.MaxLength = 255
            Me.columnAuxSpecies_IsUnknown.AllowDBNull = false
            Me.columnAuxSpecies_IsUnlisted.AllowDBNull = false
            Me.columnAuxSpecies_NotBiological.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAuxSpeciesRow() As AuxSpeciesRow
            Return CType(Me.NewRow,AuxSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AuxSpeciesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AuxSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AuxSpeciesRowChanged(Me, New AuxSpeciesRowChangeEvent(CType(e.Row,AuxSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AuxSpeciesRowChanging(Me, New AuxSpeciesRowChangeEvent(CType(e.Row,AuxSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AuxSpeciesRowDeleted(Me, New AuxSpeciesRowChangeEvent(CType(e.Row,AuxSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AuxSpeciesRowDeleting(Me, New AuxSpeciesRowChangeEvent(CType(e.Row,AuxSpeciesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAuxSpeciesRow(ByVal row As AuxSpeciesRow)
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
            attribute2.FixedValue = "AuxSpeciesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CandidatePlotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCandidatePlot_GUID As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_RegistrationUnitGUID As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_ProjectUnit_GUID As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_Name As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_UTM_X As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_UTM_Y As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_UTMzone As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_CreateDate As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_DNBRpoint As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_DNBRmean As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_DBNRmin As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_DNBRmax As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_Accept As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_Reject As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_RejectWhy As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_Comment As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_UV1 As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_UV2 As Global.System.Data.DataColumn
        
        Private columnCandidatePlot_UV3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CandidatePlot"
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
        Public ReadOnly Property CandidatePlot_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_RegistrationUnitGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_RegistrationUnitGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_ProjectUnit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_ProjectUnit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_UTM_XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_UTM_X
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_UTM_YColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_UTM_Y
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_UTMzoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_UTMzone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_CreateDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_CreateDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_DNBRpointColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_DNBRpoint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_DNBRmeanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_DNBRmean
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_DBNRminColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_DBNRmin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_DNBRmaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_DNBRmax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_AcceptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_Accept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_RejectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_Reject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_RejectWhyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_RejectWhy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_UV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_UV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_UV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_UV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CandidatePlot_UV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCandidatePlot_UV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CandidatePlotRow
            Get
                Return CType(Me.Rows(index),CandidatePlotRow)
            End Get
        End Property
        
        Public Event CandidatePlotRowChanging As CandidatePlotRowChangeEventHandler
        
        Public Event CandidatePlotRowChanged As CandidatePlotRowChangeEventHandler
        
        Public Event CandidatePlotRowDeleting As CandidatePlotRowChangeEventHandler
        
        Public Event CandidatePlotRowDeleted As CandidatePlotRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCandidatePlotRow(ByVal row As CandidatePlotRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCandidatePlotRow( _
                    ByVal CandidatePlot_GUID As System.Guid,  _
                    ByVal parentRegistrationUnitRowByRegistrationUnit_CandidatePlot_FK As RegistrationUnitRow,  _
                    ByVal parentProjectUnitRowByProjectUnit_CandidatePlot_FK As ProjectUnitRow,  _
                    ByVal CandidatePlot_Name As String,  _
                    ByVal CandidatePlot_UTM_X As Double,  _
                    ByVal CandidatePlot_UTM_Y As Double,  _
                    ByVal CandidatePlot_UTMzone As Integer,  _
                    ByVal CandidatePlot_CreateDate As Date,  _
                    ByVal CandidatePlot_DNBRpoint As Double,  _
                    ByVal CandidatePlot_DNBRmean As Double,  _
                    ByVal CandidatePlot_DBNRmin As Double,  _
                    ByVal CandidatePlot_DNBRmax As Double,  _
                    ByVal CandidatePlot_Accept As Boolean,  _
                    ByVal CandidatePlot_Reject As Boolean,  _
                    ByVal CandidatePlot_RejectWhy As String,  _
                    ByVal CandidatePlot_Comment As String,  _
                    ByVal CandidatePlot_UV1 As String,  _
                    ByVal CandidatePlot_UV2 As String,  _
                    ByVal CandidatePlot_UV3 As String) As CandidatePlotRow
            Dim rowCandidatePlotRow As CandidatePlotRow = CType(Me.NewRow,CandidatePlotRow)
            rowCandidatePlotRow.ItemArray = New Object() {CandidatePlot_GUID, parentRegistrationUnitRowByRegistrationUnit_CandidatePlot_FK(0), parentProjectUnitRowByProjectUnit_CandidatePlot_FK(0), CandidatePlot_Name, CandidatePlot_UTM_X, CandidatePlot_UTM_Y, CandidatePlot_UTMzone, CandidatePlot_CreateDate, CandidatePlot_DNBRpoint, CandidatePlot_DNBRmean, CandidatePlot_DBNRmin, CandidatePlot_DNBRmax, CandidatePlot_Accept, CandidatePlot_Reject, CandidatePlot_RejectWhy, CandidatePlot_Comment, CandidatePlot_UV1, CandidatePlot_UV2, CandidatePlot_UV3}
            Me.Rows.Add(rowCandidatePlotRow)
            Return rowCandidatePlotRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCandidatePlot_GUID(ByVal CandidatePlot_GUID As System.Guid) As CandidatePlotRow
            Return CType(Me.Rows.Find(New Object() {CandidatePlot_GUID}),CandidatePlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CandidatePlotDataTable = CType(MyBase.Clone,CandidatePlotDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CandidatePlotDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCandidatePlot_GUID = MyBase.Columns("CandidatePlot_GUID")
            Me.columnCandidatePlot_RegistrationUnitGUID = MyBase.Columns("CandidatePlot_RegistrationUnitGUID")
            Me.columnCandidatePlot_ProjectUnit_GUID = MyBase.Columns("CandidatePlot_ProjectUnit_GUID")
            Me.columnCandidatePlot_Name = MyBase.Columns("CandidatePlot_Name")
            Me.columnCandidatePlot_UTM_X = MyBase.Columns("CandidatePlot_UTM_X")
            Me.columnCandidatePlot_UTM_Y = MyBase.Columns("CandidatePlot_UTM_Y")
            Me.columnCandidatePlot_UTMzone = MyBase.Columns("CandidatePlot_UTMzone")
            Me.columnCandidatePlot_CreateDate = MyBase.Columns("CandidatePlot_CreateDate")
            Me.columnCandidatePlot_DNBRpoint = MyBase.Columns("CandidatePlot_DNBRpoint")
            Me.columnCandidatePlot_DNBRmean = MyBase.Columns("CandidatePlot_DNBRmean")
            Me.columnCandidatePlot_DBNRmin = MyBase.Columns("CandidatePlot_DBNRmin")
            Me.columnCandidatePlot_DNBRmax = MyBase.Columns("CandidatePlot_DNBRmax")
            Me.columnCandidatePlot_Accept = MyBase.Columns("CandidatePlot_Accept")
            Me.columnCandidatePlot_Reject = MyBase.Columns("CandidatePlot_Reject")
            Me.columnCandidatePlot_RejectWhy = MyBase.Columns("CandidatePlot_RejectWhy")
            Me.columnCandidatePlot_Comment = MyBase.Columns("CandidatePlot_Comment")
            Me.columnCandidatePlot_UV1 = MyBase.Columns("CandidatePlot_UV1")
            Me.columnCandidatePlot_UV2 = MyBase.Columns("CandidatePlot_UV2")
            Me.columnCandidatePlot_UV3 = MyBase.Columns("CandidatePlot_UV3")
        End Sub
        
    End Class
    
End Class
