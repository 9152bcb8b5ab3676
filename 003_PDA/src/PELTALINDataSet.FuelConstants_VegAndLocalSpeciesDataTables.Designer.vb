Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FuelConstants_VegDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event FuelConstants_VegRowChanged As FuelConstants_VegRowChangeEventHandler
        
        Public Event FuelConstants_VegRowDeleting As FuelConstants_VegRowChangeEventHandler
        
        Public Event FuelConstants_VegRowDeleted As FuelConstants_VegRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFuelConstants_VegRow(ByVal row As FuelConstants_VegRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFuelConstants_VegRow(ByVal VegFuCon As String, ByVal VegBD As Double) As FuelConstants_VegRow
            Dim rowFuelConstants_VegRow As FuelConstants_VegRow = CType(Me.NewRow,FuelConstants_VegRow)
            Dim columnValuesArray() As Object = New Object() {VegFuCon, VegBD}
            rowFuelConstants_VegRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFuelConstants_VegRow)
            Return rowFuelConstants_VegRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVegFuCon(ByVal VegFuCon As String) As FuelConstants_VegRow
            Return CType(Me.Rows.Find(New Object() {VegFuCon}),FuelConstants_VegRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FuelConstants_VegDataTable = CType(MyBase.Clone,FuelConstants_VegDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FuelConstants_VegDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVegFuCon = MyBase.Columns("VegFuCon")
            Me.columnVegBD = MyBase.Columns("VegBD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVegFuCon = New Global.System.Data.DataColumn("VegFuCon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVegFuCon)
            Me.columnVegBD = New Global.System.Data.DataColumn("VegBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVegBD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVegFuCon}, true))
            Me.columnVegFuCon.AllowDBNull = false
            Me.columnVegFuCon.Unique = true
            Me.columnVegFuCon.MaxLength = 50
            Me.columnVegBD.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFuelConstants_VegRow() As FuelConstants_VegRow
            Return CType(Me.NewRow,FuelConstants_VegRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelConstants_VegRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelConstants_VegRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FuelConstants_VegRowChangedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_VegRowChanged(Me, New FuelConstants_VegRowChangeEvent(CType(e.Row,FuelConstants_VegRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FuelConstants_VegRowChangingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_VegRowChanging(Me, New FuelConstants_VegRowChangeEvent(CType(e.Row,FuelConstants_VegRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FuelConstants_VegRowDeletedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_VegRowDeleted(Me, New FuelConstants_VegRowChangeEvent(CType(e.Row,FuelConstants_VegRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FuelConstants_VegRowDeletingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_VegRowDeleting(Me, New FuelConstants_VegRowChangeEvent(CType(e.Row,FuelConstants_VegRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFuelConstants_VegRow(ByVal row As FuelConstants_VegRow)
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
            attribute2.FixedValue = "FuelConstants_VegDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LocalSpeciesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnLocalSpecies_GUID As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_RegistrationUnitGUID As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_MasterSpeciesGUID As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_AuxSpeciesGUID As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Symbol As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Description As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_PreferedLifeForm_GUID As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_CommonName As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_LifeCycle As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_UserAdded As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Nativity As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Invasive As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Cultural As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Concern As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Retired As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_Comment As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_UV1 As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_UV2 As Global.System.Data.DataColumn
        
        Private columnLocalSpecies_UV3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LocalSpecies"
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
        Public ReadOnly Property LocalSpecies_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_RegistrationUnitGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_RegistrationUnitGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_MasterSpeciesGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_MasterSpeciesGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_AuxSpeciesGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_AuxSpeciesGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_SymbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Symbol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Description
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_PreferedLifeForm_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_PreferedLifeForm_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_CommonNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_CommonName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_LifeCycleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_LifeCycle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_UserAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_UserAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_NativityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Nativity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_InvasiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Invasive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_CulturalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Cultural
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_ConcernColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Concern
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_RetiredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Retired
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_UV1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_UV1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_UV2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_UV2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LocalSpecies_UV3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalSpecies_UV3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LocalSpeciesRow
            Get
                Return CType(Me.Rows(index),LocalSpeciesRow)
            End Get
        End Property
        
        Public Event LocalSpeciesRowChanging As LocalSpeciesRowChangeEventHandler
        
        Public Event LocalSpeciesRowChanged As LocalSpeciesRowChangeEventHandler
        
        Public Event LocalSpeciesRowDeleting As LocalSpeciesRowChangeEventHandler
        
        Public Event LocalSpeciesRowDeleted As LocalSpeciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLocalSpeciesRow(ByVal row As LocalSpeciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLocalSpeciesRow(ByVal LocalSpecies_GUID As System.Guid, ByVal parentRegistrationUnitRowByRegistrationUnit_LocalSpecies_FK As RegistrationUnitRow, ByVal parentMasterSpeciesRowByMasterSpecies_LocalSpecies_FK As MasterSpeciesRow, ByVal parentAuxSpeciesRowByAuxSpecies_LocalSpecies_FK As AuxSpeciesRow, ByVal LocalSpecies_Symbol As String, ByVal LocalSpecies_Description As String, ByVal parentLU_LifeFormRowByLU_LifeForm_LocalSpecies_FK As LU_LifeFormRow, ByVal LocalSpecies_CommonName As String, ByVal LocalSpecies_LifeCycle As String, ByVal LocalSpecies_UserAdded As Boolean, ByVal LocalSpecies_Nativity As Boolean, ByVal LocalSpecies_Invasive As Boolean, ByVal LocalSpecies_Cultural As Boolean, ByVal LocalSpecies_Concern As Boolean, ByVal LocalSpecies_Retired As Boolean, ByVal LocalSpecies_Comment As String, ByVal LocalSpecies_UV1 As String, ByVal LocalSpecies_UV2 As String, ByVal LocalSpecies_UV3 As String) As LocalSpeciesRow
            Dim rowLocalSpeciesRow As LocalSpeciesRow = CType(Me.NewRow,LocalSpeciesRow)
            Dim columnValuesArray() As Object = New Object() {LocalSpecies_GUID, parentRegistrationUnitRowByRegistrationUnit_LocalSpecies_FK(0), parentMasterSpeciesRowByMasterSpecies_LocalSpecies_FK(0), Nothing, LocalSpecies_Symbol, LocalSpecies_Description, Nothing, LocalSpecies_CommonName, LocalSpecies_LifeCycle, LocalSpecies_UserAdded, LocalSpecies_Nativity, LocalSpecies_Invasive, LocalSpecies_Cultural, LocalSpecies_Concern, LocalSpecies_Retired, LocalSpecies_Comment, LocalSpecies_UV1, LocalSpecies_UV2, LocalSpecies_UV3}
            If (Not (parentAuxSpeciesRowByAuxSpecies_LocalSpecies_FK) Is Nothing) Then
                columnValuesArray(3) = parentAuxSpeciesRowByAuxSpecies_LocalSpecies_FK(0)
            End If
            If (Not (parentLU_LifeFormRowByLU_LifeForm_LocalSpecies_FK) Is Nothing) Then
                columnValuesArray(6) = parentLU_LifeFormRowByLU_LifeForm_LocalSpecies_FK(0)
            End If
            rowLocalSpeciesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLocalSpeciesRow)
            Return rowLocalSpeciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLocalSpecies_GUID(ByVal LocalSpecies_GUID As System.Guid) As LocalSpeciesRow
            Return CType(Me.Rows.Find(New Object() {LocalSpecies_GUID}),LocalSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LocalSpeciesDataTable = CType(MyBase.Clone,LocalSpeciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LocalSpeciesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLocalSpecies_GUID = MyBase.Columns("LocalSpecies_GUID")
            Me.columnLocalSpecies_RegistrationUnitGUID = MyBase.Columns("LocalSpecies_RegistrationUnitGUID")
            Me.columnLocalSpecies_MasterSpeciesGUID = MyBase.Columns("LocalSpecies_MasterSpeciesGUID")
            Me.columnLocalSpecies_AuxSpeciesGUID = MyBase.Columns("LocalSpecies_AuxSpeciesGUID")
            Me.columnLocalSpecies_Symbol = MyBase.Columns("LocalSpecies_Symbol")
            Me.columnLocalSpecies_Description = MyBase.Columns("LocalSpecies_Description")
            Me.columnLocalSpecies_PreferedLifeForm_GUID = MyBase.Columns("LocalSpecies_PreferedLifeForm_GUID")
            Me.columnLocalSpecies_CommonName = MyBase.Columns("LocalSpecies_CommonName")
            Me.columnLocalSpecies_LifeCycle = MyBase.Columns("LocalSpecies_LifeCycle")
            Me.columnLocalSpecies_UserAdded = MyBase.Columns("LocalSpecies_UserAdded")
            Me.columnLocalSpecies_Nativity = MyBase.Columns("LocalSpecies_Nativity")
            Me.columnLocalSpecies_Invasive = MyBase.Columns("LocalSpecies_Invasive")
            Me.columnLocalSpecies_Cultural = MyBase.Columns("LocalSpecies_Cultural")
            Me.columnLocalSpecies_Concern = MyBase.Columns("LocalSpecies_Concern")
            Me.columnLocalSpecies_Retired = MyBase.Columns("LocalSpecies_Retired")
            Me.columnLocalSpecies_Comment = MyBase.Columns("LocalSpecies_Comment")
            Me.columnLocalSpecies_UV1 = MyBase.Columns("LocalSpecies_UV1")
            Me.columnLocalSpecies_UV2 = MyBase.Columns("LocalSpecies_UV2")
            Me.columnLocalSpecies_UV3 = MyBase.Columns("LocalSpecies_UV3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLocalSpecies_GUID = New Global.System.Data.DataColumn("LocalSpecies_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_GUID)
            Me.columnLocalSpecies_RegistrationUnitGUID = New Global.System.Data.DataColumn("LocalSpecies_RegistrationUnitGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_RegistrationUnitGUID)
            Me.columnLocalSpecies_MasterSpeciesGUID = New Global.System.Data.DataColumn("LocalSpecies_MasterSpeciesGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_MasterSpeciesGUID)
            Me.columnLocalSpecies_AuxSpeciesGUID = New Global.System.Data.DataColumn("LocalSpecies_AuxSpeciesGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_AuxSpeciesGUID)
            Me.columnLocalSpecies_Symbol = New Global.System.Data.DataColumn("LocalSpecies_Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Symbol)
            Me.columnLocalSpecies_Description = New Global.System.Data.DataColumn("LocalSpecies_Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Description)
            Me.columnLocalSpecies_PreferedLifeForm_GUID = New Global.System.Data.DataColumn("LocalSpecies_PreferedLifeForm_GUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_PreferedLifeForm_GUID)
            Me.columnLocalSpecies_CommonName = New Global.System.Data.DataColumn("LocalSpecies_CommonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_CommonName)
            Me.columnLocalSpecies_LifeCycle = New Global.System.Data.DataColumn("LocalSpecies_LifeCycle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_LifeCycle)
            Me.columnLocalSpecies_UserAdded = New Global.System.Data.DataColumn("LocalSpecies_UserAdded", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_UserAdded)
            Me.columnLocalSpecies_Nativity = New Global.System.Data.DataColumn("LocalSpecies_Nativity", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Nativity)
            Me.columnLocalSpecies_Invasive = New Global.System.Data.DataColumn("LocalSpecies_Invasive", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Invasive)
            Me.columnLocalSpecies_Cultural = New Global.System.Data.DataColumn("LocalSpecies_Cultural", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Cultural)
            Me.columnLocalSpecies_Concern = New Global.System.Data.DataColumn("LocalSpecies_Concern", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Concern)
            Me.columnLocalSpecies_Retired = New Global.System.Data.DataColumn("LocalSpecies_Retired", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Retired)
            Me.columnLocalSpecies_Comment = New Global.System.Data.DataColumn("LocalSpecies_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_Comment)
            Me.columnLocalSpecies_UV1 = New Global.System.Data.DataColumn("LocalSpecies_UV1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_UV1)
            Me.columnLocalSpecies_UV2 = New Global.System.Data.DataColumn("LocalSpecies_UV2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_UV2)
            Me.columnLocalSpecies_UV3 = New Global.System.Data.DataColumn("LocalSpecies_UV3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalSpecies_UV3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLocalSpecies_GUID}, true))
            Me.columnLocalSpecies_GUID.AllowDBNull = false
            Me.columnLocalSpecies_GUID.Unique = true
            Me.columnLocalSpecies_RegistrationUnitGUID.AllowDBNull = false
            Me.columnLocalSpecies_Symbol.MaxLength = 10
            Me.columnLocalSpecies_Description.MaxLength = 255
            Me.columnLocalSpecies_CommonName.MaxLength = 255
            Me.columnLocalSpecies_LifeCycle.MaxLength = 50
            Me.columnLocalSpecies_UserAdded.AllowDBNull = false
            Me.columnLocalSpecies_Nativity.AllowDBNull = false
            Me.columnLocalSpecies_Invasive.AllowDBNull = false
            Me.columnLocalSpecies_Cultural.AllowDBNull = false
            Me.columnLocalSpecies_Concern.AllowDBNull = false
            Me.columnLocalSpecies_Retired.AllowDBNull = false
            Me.columnLocalSpecies_Comment.MaxLength = 4000
            Me.columnLocalSpecies_UV1.MaxLength = 255
            Me.columnLocalSpecies_UV2.MaxLength = 255
            Me.columnLocalSpecies_UV3.MaxLength = 255
        End Sub
        
    End Class
    
End Class
