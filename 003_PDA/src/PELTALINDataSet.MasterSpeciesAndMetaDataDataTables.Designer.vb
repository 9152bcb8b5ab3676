Option Strict Off
Option Explicit On

Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterSpeciesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMasterSpecies_GUID = New Global.System.Data.DataColumn("MasterSpecies_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_GUID)
            Me.columnMasterSpecies_PLANTS_GUID = New Global.System.Data.DataColumn("MasterSpecies_PLANTS_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_PLANTS_GUID)
            Me.columnMasterSpecies_SymbolKey = New Global.System.Data.DataColumn("MasterSpecies_SymbolKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_SymbolKey)
            Me.columnMasterSpecies_Synonym_SymbolKey = New Global.System.Data.DataColumn("MasterSpecies_Synonym_SymbolKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_Synonym_SymbolKey)
            Me.columnMasterSpecies_Symbol = New Global.System.Data.DataColumn("MasterSpecies_Symbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_Symbol)
            Me.columnMasterSpecies_DefaultLifeFormGUID = New Global.System.Data.DataColumn("MasterSpecies_DefaultLifeFormGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_DefaultLifeFormGUID)
            Me.columnMasterSpecies_ScientificName = New Global.System.Data.DataColumn("MasterSpecies_ScientificName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_ScientificName)
            Me.columnMasterSpecies_CommonName = New Global.System.Data.DataColumn("MasterSpecies_CommonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_CommonName)
            Me.columnMasterSpecies_ITIS_TSN = New Global.System.Data.DataColumn("MasterSpecies_ITIS_TSN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_ITIS_TSN)
            Me.columnMasterSpecies_Genus = New Global.System.Data.DataColumn("MasterSpecies_Genus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_Genus)
            Me.columnMasterSpecies_Family = New Global.System.Data.DataColumn("MasterSpecies_Family", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_Family)
            Me.columnMasterSpecies_LifeForm1GUID = New Global.System.Data.DataColumn("MasterSpecies_LifeForm1GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_LifeForm1GUID)
            Me.columnMasterSpecies_LifeForm2GUID = New Global.System.Data.DataColumn("MasterSpecies_LifeForm2GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_LifeForm2GUID)
            Me.columnMasterSpecies_LifeForm3GUID = New Global.System.Data.DataColumn("MasterSpecies_LifeForm3GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_LifeForm3GUID)
            Me.columnMasterSpecies_NotBiological = New Global.System.Data.DataColumn("MasterSpecies_NotBiological", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_NotBiological)
            Me.columnMasterSpecies_Nativity = New Global.System.Data.DataColumn("MasterSpecies_Nativity", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_Nativity)
            Me.columnMasterSpecies_Lifecycle = New Global.System.Data.DataColumn("MasterSpecies_Lifecycle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_Lifecycle)
            Me.columnMasterSpecies_PreferredName = New Global.System.Data.DataColumn("MasterSpecies_PreferredName", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterSpecies_PreferredName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMasterSpecies_GUID}, true))
            Me.columnMasterSpecies_GUID.AllowDBNull = false
            Me.columnMasterSpecies_GUID.Unique = true
            Me.columnMasterSpecies_PLANTS_GUID.AllowDBNull = false
            Me.columnMasterSpecies_SymbolKey.MaxLength = 10
            Me.columnMasterSpecies_Synonym_SymbolKey.MaxLength = 10
            Me.columnMasterSpecies_Symbol.MaxLength = 10
            Me.columnMasterSpecies_ScientificName.MaxLength = 255
            Me.columnMasterSpecies_CommonName.MaxLength = 255
            Me.columnMasterSpecies_Genus.MaxLength = 255
            Me.columnMasterSpecies_Family.MaxLength = 255
            Me.columnMasterSpecies_NotBiological.AllowDBNull = false
            Me.columnMasterSpecies_Nativity.AllowDBNull = false
            Me.columnMasterSpecies_Lifecycle.MaxLength = 50
            Me.columnMasterSpecies_PreferredName.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMasterSpeciesRow() As MasterSpeciesRow
            Return CType(Me.NewRow,MasterSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterSpeciesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterSpeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MasterSpeciesRowChangedEvent) Is Nothing) Then
                RaiseEvent MasterSpeciesRowChanged(Me, New MasterSpeciesRowChangeEvent(CType(e.Row,MasterSpeciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MasterSpeciesRowChangingEvent) Is Nothing) Then
                RaiseEvent MasterSpeciesRowChanging(Me, New MasterSpeciesRowChangeEvent(CType(e.Row,MasterSpeciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MasterSpeciesRowDeletedEvent) Is Nothing) Then
                RaiseEvent MasterSpeciesRowDeleted(Me, New MasterSpeciesRowChangeEvent(CType(e.Row,MasterSpeciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MasterSpeciesRowDeletingEvent) Is Nothing) Then
                RaiseEvent MasterSpeciesRowDeleting(Me, New MasterSpeciesRowChangeEvent(CType(e.Row,MasterSpeciesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMasterSpeciesRow(ByVal row As MasterSpeciesRow)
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
            attribute2.FixedValue = "MasterSpeciesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MetaDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMetaData_GUID As Global.System.Data.DataColumn
        
        Private columnMetaData_ProjectUnit_GUID As Global.System.Data.DataColumn
        
        Private columnMetaData_Code As Global.System.Data.DataColumn
        
        Private columnMetaData_Name As Global.System.Data.DataColumn
        
        Private columnMetaData_BurnPrescribe As Global.System.Data.DataColumn
        
        Private columnMetaData_ManageObj As Global.System.Data.DataColumn
        
        Private columnMetaData_MonitoringObj As Global.System.Data.DataColumn
        
        Private columnMetaData_ObjVar As Global.System.Data.DataColumn
        
        Private columnMetaData_PysDesc As Global.System.Data.DataColumn
        
        Private columnMetaData_BioDesc As Global.System.Data.DataColumn
        
        Private columnMetaData_RejectCriteria As Global.System.Data.DataColumn
        
        Private columnMetaData_FieldInst As Global.System.Data.DataColumn
        
        Private columnMetaData_Date As Global.System.Data.DataColumn
        
        Private columnMetaData_Comment As Global.System.Data.DataColumn
        
        Private columnMetaData_lock As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MetaData"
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
        Public ReadOnly Property MetaData_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_ProjectUnit_GUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_ProjectUnit_GUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_BurnPrescribeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_BurnPrescribe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_ManageObjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_ManageObj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_MonitoringObjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_MonitoringObj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_ObjVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_ObjVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_PysDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_PysDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_BioDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_BioDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_RejectCriteriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_RejectCriteria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_FieldInstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_FieldInst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_Comment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetaData_lockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMetaData_lock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As MetaDataRow
            Get
                Return CType(Me.Rows(index),MetaDataRow)
            End Get
        End Property
        
        Public Event MetaDataRowChanging As MetaDataRowChangeEventHandler
        
        Public Event MetaDataRowChanged As MetaDataRowChangeEventHandler
        
        Public Event MetaDataRowDeleting As MetaDataRowChangeEventHandler
        
        Public Event MetaDataRowDeleted As MetaDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMetaDataRow(ByVal row As MetaDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMetaDataRow( _
                    ByVal MetaData_GUID As Global.System.Guid,  _
                    ByVal parentProjectUnitRowByProjectUnit_MetaData_FK As ProjectUnitRow,  _
                    ByVal MetaData_Code As String,  _
                    ByVal MetaData_Name As String,  _
                    ByVal MetaData_BurnPrescribe As String,  _
                    ByVal MetaData_ManageObj As String,  _
                    ByVal MetaData_MonitoringObj As String,  _
                    ByVal MetaData_ObjVar As String,  _
                    ByVal MetaData_PysDesc As String,  _
                    ByVal MetaData_BioDesc As String,  _
                    ByVal MetaData_RejectCriteria As String,  _
                    ByVal MetaData_FieldInst As String,  _
                    ByVal MetaData_Date As Date,  _
                    ByVal MetaData_Comment As String,  _
                    ByVal MetaData_lock As Boolean) As MetaDataRow
            Dim rowMetaDataRow As MetaDataRow = CType(Me.NewRow,MetaDataRow)
            rowMetaDataRow.ItemArray = New Object() {MetaData_GUID, parentProjectUnitRowByProjectUnit_MetaData_FK(0), MetaData_Code, MetaData_Name, MetaData_BurnPrescribe, MetaData_ManageObj, MetaData_MonitoringObj, MetaData_ObjVar, MetaData_PysDesc, MetaData_BioDesc, MetaData_RejectCriteria, MetaData_FieldInst, MetaData_Date, MetaData_Comment, MetaData_lock}
            Me.Rows.Add(rowMetaDataRow)
            Return rowMetaDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMetaData_GUID(ByVal MetaData_GUID As Global.System.Guid) As MetaDataRow
            Return CType(Me.Rows.Find(New Object() {MetaData_GUID}),MetaDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MetaDataDataTable = CType(MyBase.Clone,MetaDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MetaDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMetaData_GUID = MyBase.Columns("MetaData_GUID")
            Me.columnMetaData_ProjectUnit_GUID = MyBase.Columns("MetaData_ProjectUnit_GUID")
            Me.columnMetaData_Code = MyBase.Columns("MetaData_Code")
            Me.columnMetaData_Name = MyBase.Columns("MetaData_Name")
            Me.columnMetaData_BurnPrescribe = MyBase.Columns("MetaData_BurnPrescribe")
            Me.columnMetaData_ManageObj = MyBase.Columns("MetaData_ManageObj")
            Me.columnMetaData_MonitoringObj = MyBase.Columns("MetaData_MonitoringObj")
            Me.columnMetaData_ObjVar = MyBase.Columns("MetaData_ObjVar")
            Me.columnMetaData_PysDesc = MyBase.Columns("MetaData_PysDesc")
            Me.columnMetaData_BioDesc = MyBase.Columns("MetaData_BioDesc")
            Me.columnMetaData_RejectCriteria = MyBase.Columns("MetaData_RejectCriteria")
            Me.columnMetaData_FieldInst = MyBase.Columns("MetaData_FieldInst")
            Me.columnMetaData_Date = MyBase.Columns("MetaData_Date")
            Me.columnMetaData_Comment = MyBase.Columns("MetaData_Comment")
            Me.columnMetaData_lock = MyBase.Columns("MetaData_lock")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMetaData_GUID = New Global.System.Data.DataColumn("MetaData_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_GUID)
            Me.columnMetaData_ProjectUnit_GUID = New Global.System.Data.DataColumn("MetaData_ProjectUnit_GUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_ProjectUnit_GUID)
            Me.columnMetaData_Code = New Global.System.Data.DataColumn("MetaData_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_Code)
            Me.columnMetaData_Name = New Global.System.Data.DataColumn("MetaData_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_Name)
            Me.columnMetaData_BurnPrescribe = New Global.System.Data.DataColumn("MetaData_BurnPrescribe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_BurnPrescribe)
            Me.columnMetaData_ManageObj = New Global.System.Data.DataColumn("MetaData_ManageObj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_ManageObj)
            Me.columnMetaData_MonitoringObj = New Global.System.Data.DataColumn("MetaData_MonitoringObj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_MonitoringObj)
            Me.columnMetaData_ObjVar = New Global.System.Data.DataColumn("MetaData_ObjVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_ObjVar)
            Me.columnMetaData_PysDesc = New Global.System.Data.DataColumn("MetaData_PysDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_PysDesc)
            Me.columnMetaData_BioDesc = New Global.System.Data.DataColumn("MetaData_BioDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_BioDesc)
            Me.columnMetaData_RejectCriteria = New Global.System.Data.DataColumn("MetaData_RejectCriteria", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_RejectCriteria)
            Me.columnMetaData_FieldInst = New Global.System.Data.DataColumn("MetaData_FieldInst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_FieldInst)
            Me.columnMetaData_Date = New Global.System.Data.DataColumn("MetaData_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_Date)
            Me.columnMetaData_Comment = New Global.System.Data.DataColumn("MetaData_Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_Comment)
            Me.columnMetaData_lock = New Global.System.Data.DataColumn("MetaData_lock", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMetaData_lock)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMetaData_GUID}, true))
            Me.columnMetaData_GUID.AllowDBNull = false
            Me.columnMetaData_GUID.Unique = true
            Me.columnMetaData_ProjectUnit_GUID.AllowDBNull = false
            Me.columnMetaData_Code.MaxLength = 255
            Me.columnMetaData_Name.MaxLength = 50
            Me.columnMetaData_BurnPrescribe.MaxLength = 1073741823
            Me.columnMetaData_ManageObj.MaxLength = 1073741823
            Me.columnMetaData_MonitoringObj.MaxLength = 1073741823
            Me.columnMetaData_ObjVar.MaxLength = 1073741823
            Me.columnMetaData_PysDesc.MaxLength = 1073741823
            Me.columnMetaData_BioDesc.MaxLength = 1073741823
            Me.columnMetaData_RejectCriteria.MaxLength = 1073741823
            Me.columnMetaData_FieldInst.MaxLength = 1073741823
            Me.columnMetaData_Comment.MaxLength = 1073741823
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMetaDataRow() As MetaDataRow
            Return CType(Me.NewRow,MetaDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MetaDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MetaDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MetaDataRowChangedEvent) Is Nothing) Then
                RaiseEvent MetaDataRowChanged(Me, New MetaDataRowChangeEvent(CType(e.Row,MetaDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MetaDataRowChangingEvent) Is Nothing) Then
                RaiseEvent MetaDataRowChanging(Me, New MetaDataRowChangeEvent(CType(e.Row,MetaDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MetaDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent MetaDataRowDeleted(Me, New MetaDataRowChangeEvent(CType(e.Row,MetaDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MetaDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent MetaDataRowDeleting(Me, New MetaDataRowChangeEvent(CType(e.Row,MetaDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMetaDataRow(ByVal row As MetaDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
