Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MacroPlotDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMacroPlot_GUID = New Global.System.Data.DataColumn("MacroPlot_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_GUID)
            Me.columnMacroPlot_RegistrationUnit_GUID = New Global.System.Data.DataColumn("MacroPlot_RegistrationUnit_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_RegistrationUnit_GUID)
            Me.columnMacroPlot_Name = New Global.System.Data.DataColumn("MacroPlot_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Name)
            Me.columnMacroPlot_Purpose = New Global.System.Data.DataColumn("MacroPlot_Purpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Purpose)
            Me.columnMacroPlot_LocatedBy = New Global.System.Data.DataColumn("MacroPlot_LocatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_LocatedBy)
            Me.columnMacroPlot_Type = New Global.System.Data.DataColumn("MacroPlot_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Type)
            Me.columnMacroPlot_DD_Lat = New Global.System.Data.DataColumn("MacroPlot_DD_Lat", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_DD_Lat)
            Me.columnMacroPlot_DD_Long = New Global.System.Data.DataColumn("MacroPlot_DD_Long", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_DD_Long)
            Me.columnMacroPlot_UTM_X = New Global.System.Data.DataColumn("MacroPlot_UTM_X", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UTM_X)
            Me.columnMacroPlot_UTM_Y = New Global.System.Data.DataColumn("MacroPlot_UTM_Y", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UTM_Y)
            Me.columnMacroPlot_UTMzone = New Global.System.Data.DataColumn("MacroPlot_UTMzone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UTMzone)
            Me.columnMacroPlot_PDOP = New Global.System.Data.DataColumn("MacroPlot_PDOP", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_PDOP)
            Me.columnMacroPlot_Precision = New Global.System.Data.DataColumn("MacroPlot_Precision", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Precision)
            Me.columnMacroPlot_DateIn = New Global.System.Data.DataColumn("MacroPlot_DateIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_DateIn)
            Me.columnMacroPlot_DateOut = New Global.System.Data.DataColumn("MacroPlot_DateOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_DateOut)
            Me.columnMacroPlot_Elevation = New Global.System.Data.DataColumn("MacroPlot_Elevation", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Elevation)
            Me.columnMacroPlot_Azimuth = New Global.System.Data.DataColumn("MacroPlot_Azimuth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Azimuth)
            Me.columnMacroPlot_Aspect = New Global.System.Data.DataColumn("MacroPlot_Aspect", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Aspect)
            Me.columnMacroPlot_SlopeHill = New Global.System.Data.DataColumn("MacroPlot_SlopeHill", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_SlopeHill)
            Me.columnMacroPlot_SlopeTransect = New Global.System.Data.DataColumn("MacroPlot_SlopeTransect", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_SlopeTransect)
            Me.columnMacroPlot_StartPoint = New Global.System.Data.DataColumn("MacroPlot_StartPoint", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_StartPoint)
            Me.columnMacroPlot_Directions = New Global.System.Data.DataColumn("MacroPlot_Directions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Directions)
            Me.columnMacroPlot_Comment = New Global.System.Data.DataColumn("MacroPlot_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_Comment)
            Me.columnMacroPlot_UV1 = New Global.System.Data.DataColumn("MacroPlot_UV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV1)
            Me.columnMacroPlot_UV2 = New Global.System.Data.DataColumn("MacroPlot_UV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV2)
            Me.columnMacroPlot_UV3 = New Global.System.Data.DataColumn("MacroPlot_UV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV3)
            Me.columnMacroPlot_UV4 = New Global.System.Data.DataColumn("MacroPlot_UV4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV4)
            Me.columnMacroPlot_UV5 = New Global.System.Data.DataColumn("MacroPlot_UV5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV5)
            Me.columnMacroPlot_UV6 = New Global.System.Data.DataColumn("MacroPlot_UV6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV6)
            Me.columnMacroPlot_UV7 = New Global.System.Data.DataColumn("MacroPlot_UV7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV7)
            Me.columnMacroPlot_UV8 = New Global.System.Data.DataColumn("MacroPlot_UV8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMacroPlot_UV8)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMacroPlot_GUID}, true))
            Me.columnMacroPlot_GUID.AllowDBNull = false
            Me.columnMacroPlot_GUID.Unique = true
            Me.columnMacroPlot_RegistrationUnit_GUID.AllowDBNull = false
            Me.columnMacroPlot_Name.AllowDBNull = false
            Me.columnMacroPlot_Name.MaxLength = 50
            Me.columnMacroPlot_Purpose.MaxLength = 50
            Me.columnMacroPlot_LocatedBy.MaxLength = 50
            Me.columnMacroPlot_Type.MaxLength = 50
            Me.columnMacroPlot_StartPoint.MaxLength = 4000
            Me.columnMacroPlot_Directions.MaxLength = 4000
            Me.columnMacroPlot_Comment.MaxLength = 4000
            Me.columnMacroPlot_UV1.MaxLength = 255
            Me.columnMacroPlot_UV2.MaxLength = 255
            Me.columnMacroPlot_UV3.MaxLength = 255
            Me.columnMacroPlot_UV4.MaxLength = 255
            Me.columnMacroPlot_UV5.MaxLength = 255
            Me.columnMacroPlot_UV6.MaxLength = 255
            Me.columnMacroPlot_UV7.MaxLength = 255
            Me.columnMacroPlot_UV8.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMacroPlotRow() As MacroPlotRow
            Return CType(Me.NewRow,MacroPlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MacroPlotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MacroPlotRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MacroPlotRowChanged(Me, New MacroPlotRowChangeEvent(CType(e.Row,MacroPlotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MacroPlotRowChanging(Me, New MacroPlotRowChangeEvent(CType(e.Row,MacroPlotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MacroPlotRowDeleted(Me, New MacroPlotRowChangeEvent(CType(e.Row,MacroPlotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MacroPlotRowDeleting(Me, New MacroPlotRowChangeEvent(CType(e.Row,MacroPlotRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMacroPlotRow(ByVal row As MacroPlotRow)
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
            attribute2.FixedValue = "MacroPlotDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MasterSpeciesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMasterSpecies_GUID As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_PLANTS_GUID As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_SymbolKey As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_Synonym_SymbolKey As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_Symbol As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_DefaultLifeFormGUID As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_ScientificName As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_CommonName As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_ITIS_TSN As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_Genus As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_Family As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_LifeForm1GUID As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_LifeForm2GUID As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_LifeForm3GUID As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_NotBiological As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_Nativity As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_Lifecycle As Global.System.Data.DataColumn
        
        Private columnMasterSpecies_PreferredName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MasterSpecies"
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
        Public ReadOnly Property MasterSpecies_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_PLANTS_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_PLANTS_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_SymbolKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_SymbolKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_Synonym_SymbolKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_Synonym_SymbolKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_SymbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_Symbol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_DefaultLifeFormGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_DefaultLifeFormGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_ScientificNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_ScientificName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_CommonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_CommonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_ITIS_TSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_ITIS_TSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_GenusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_Genus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_FamilyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_Family
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_LifeForm1GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_LifeForm1GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_LifeForm2GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_LifeForm2GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_LifeForm3GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_LifeForm3GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_NotBiologicalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_NotBiological
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_NativityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_Nativity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_LifecycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_Lifecycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasterSpecies_PreferredNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterSpecies_PreferredName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterSpeciesRow
            Get
                Return CType(Me.Rows(index),MasterSpeciesRow)
            End Get
        End Property
        
        Public Event MasterSpeciesRowChanging As MasterSpeciesRowChangeEventHandler
        
        Public Event MasterSpeciesRowChanged As MasterSpeciesRowChangeEventHandler
        
        Public Event MasterSpeciesRowDeleting As MasterSpeciesRowChangeEventHandler
        
        Public Event MasterSpeciesRowDeleted As MasterSpeciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMasterSpeciesRow(ByVal row As MasterSpeciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMasterSpeciesRow( _
                    ByVal MasterSpecies_GUID As Global.System.Guid,  _
                    ByVal MasterSpecies_PLANTS_GUID As Global.System.Guid,  _
                    ByVal MasterSpecies_SymbolKey As String,  _
                    ByVal MasterSpecies_Synonym_SymbolKey As String,  _
                    ByVal MasterSpecies_Symbol As String,  _
                    ByVal MasterSpecies_DefaultLifeFormGUID As Global.System.Guid,  _
                    ByVal MasterSpecies_ScientificName As String,  _
                    ByVal MasterSpecies_CommonName As String,  _
                    ByVal MasterSpecies_ITIS_TSN As Double,  _
                    ByVal MasterSpecies_Genus As String,  _
                    ByVal MasterSpecies_Family As String,  _
                    ByVal MasterSpecies_LifeForm1GUID As Global.System.Guid,  _
                    ByVal MasterSpecies_LifeForm2GUID As Global.System.Guid,  _
                    ByVal MasterSpecies_LifeForm3GUID As Global.System.Guid,  _
                    ByVal MasterSpecies_NotBiological As Boolean,  _
                    ByVal MasterSpecies_Nativity As Boolean,  _
                    ByVal MasterSpecies_Lifecycle As String,  _
                    ByVal MasterSpecies_PreferredName As Boolean) As MasterSpeciesRow
            Dim rowMasterSpeciesRow As MasterSpeciesRow = CType(Me.NewRow,MasterSpeciesRow)
            Dim columnValuesArray() As Object = New Object() {MasterSpecies_GUID, MasterSpecies_PLANTS_GUID, MasterSpecies_SymbolKey, MasterSpecies_Synonym_SymbolKey, MasterSpecies_Symbol, MasterSpecies_DefaultLifeFormGUID, MasterSpecies_ScientificName, MasterSpecies_CommonName, MasterSpecies_ITIS_TSN, MasterSpecies_Genus, MasterSpecies_Family, MasterSpecies_LifeForm1GUID, MasterSpecies_LifeForm2GUID, MasterSpecies_LifeForm3GUID, MasterSpecies_NotBiological, MasterSpecies_Nativity, MasterSpecies_Lifecycle, MasterSpecies_PreferredName}
            rowMasterSpeciesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMasterSpeciesRow)
            Return rowMasterSpeciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMasterSpecies_GUID(ByVal MasterSpecies_GUID As Global.System.Guid) As MasterSpeciesRow
            Return CType(Me.Rows.Find(New Object() {MasterSpecies_GUID}),MasterSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterSpeciesDataTable = CType(MyBase.Clone,MasterSpeciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterSpeciesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMasterSpecies_GUID = MyBase.Columns("MasterSpecies_GUID")
            Me.columnMasterSpecies_PLANTS_GUID = MyBase.Columns("MasterSpecies_PLANTS_GUID")
            Me.columnMasterSpecies_SymbolKey = MyBase.Columns("MasterSpecies_SymbolKey")
            Me.columnMasterSpecies_Synonym_SymbolKey = MyBase.Columns("MasterSpecies_Synonym_SymbolKey")
            Me.columnMasterSpecies_Symbol = MyBase.Columns("MasterSpecies_Symbol")
            Me.columnMasterSpecies_DefaultLifeFormGUID = MyBase.Columns("MasterSpecies_DefaultLifeFormGUID")
            Me.columnMasterSpecies_ScientificName = MyBase.Columns("MasterSpecies_ScientificName")
            Me.columnMasterSpecies_CommonName = MyBase.Columns("MasterSpecies_CommonName")
            Me.columnMasterSpecies_ITIS_TSN = MyBase.Columns("MasterSpecies_ITIS_TSN")
            Me.columnMasterSpecies_Genus = MyBase.Columns("MasterSpecies_Genus")
            Me.columnMasterSpecies_Family = MyBase.Columns("MasterSpecies_Family")
            Me.columnMasterSpecies_LifeForm1GUID = MyBase.Columns("MasterSpecies_LifeForm1GUID")
            Me.columnMasterSpecies_LifeForm2GUID = MyBase.Columns("MasterSpecies_LifeForm2GUID")
            Me.columnMasterSpecies_LifeForm3GUID = MyBase.Columns("MasterSpecies_LifeForm3GUID")
            Me.columnMasterSpecies_NotBiological = MyBase.Columns("MasterSpecies_NotBiological")
            Me.columnMasterSpecies_Nativity = MyBase.Columns("MasterSpecies_Nativity")
            Me.columnMasterSpecies_Lifecycle = MyBase.Columns("MasterSpecies_Lifecycle")
            Me.columnMasterSpecies_PreferredName = MyBase.Columns("MasterSpecies_PreferredName")
        End Sub
    End Class
    
End Class
