Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class FuelConstants_ExpDLDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnExpDLFuConSt As Global.System.Data.DataColumn
        
        Private columnLittBD As Global.System.Data.DataColumn
        
        Private columnLiveMossBD As Global.System.Data.DataColumn
        
        Private columnDeadMossBD As Global.System.Data.DataColumn
        
        Private columnUpperDuffBD As Global.System.Data.DataColumn
        
        Private columnLowerDuffBD As Global.System.Data.DataColumn
        
        Private columnLichenBD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FuelConstants_ExpDL"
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
        Public ReadOnly Property ExpDLFuConStColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpDLFuConSt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LittBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLittBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LiveMossBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiveMossBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeadMossBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeadMossBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UpperDuffBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUpperDuffBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LowerDuffBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLowerDuffBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LichenBDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLichenBD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FuelConstants_ExpDLRow
            Get
                Return CType(Me.Rows(index),FuelConstants_ExpDLRow)
            End Get
        End Property
        
        Public Event FuelConstants_ExpDLRowChanging As FuelConstants_ExpDLRowChangeEventHandler
        
        Public Event FuelConstants_ExpDLRowChanged As FuelConstants_ExpDLRowChangeEventHandler
        
        Public Event FuelConstants_ExpDLRowDeleting As FuelConstants_ExpDLRowChangeEventHandler
        
        Public Event FuelConstants_ExpDLRowDeleted As FuelConstants_ExpDLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFuelConstants_ExpDLRow(ByVal row As FuelConstants_ExpDLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFuelConstants_ExpDLRow(ByVal ExpDLFuConSt As String, ByVal LittBD As Double, ByVal LiveMossBD As Double, ByVal DeadMossBD As Double, ByVal UpperDuffBD As Double, ByVal LowerDuffBD As Double, ByVal LichenBD As Double) As FuelConstants_ExpDLRow
            Dim rowFuelConstants_ExpDLRow As FuelConstants_ExpDLRow = CType(Me.NewRow,FuelConstants_ExpDLRow)
            Dim columnValuesArray() As Object = New Object() {ExpDLFuConSt, LittBD, LiveMossBD, DeadMossBD, UpperDuffBD, LowerDuffBD, LichenBD}
            rowFuelConstants_ExpDLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFuelConstants_ExpDLRow)
            Return rowFuelConstants_ExpDLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByExpDLFuConSt(ByVal ExpDLFuConSt As String) As FuelConstants_ExpDLRow
            Return CType(Me.Rows.Find(New Object() {ExpDLFuConSt}),FuelConstants_ExpDLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FuelConstants_ExpDLDataTable = CType(MyBase.Clone,FuelConstants_ExpDLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FuelConstants_ExpDLDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnExpDLFuConSt = MyBase.Columns("ExpDLFuConSt")
            Me.columnLittBD = MyBase.Columns("LittBD")
            Me.columnLiveMossBD = MyBase.Columns("LiveMossBD")
            Me.columnDeadMossBD = MyBase.Columns("DeadMossBD")
            Me.columnUpperDuffBD = MyBase.Columns("UpperDuffBD")
            Me.columnLowerDuffBD = MyBase.Columns("LowerDuffBD")
            Me.columnLichenBD = MyBase.Columns("LichenBD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnExpDLFuConSt = New Global.System.Data.DataColumn("ExpDLFuConSt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpDLFuConSt)
            Me.columnLittBD = New Global.System.Data.DataColumn("LittBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLittBD)
            Me.columnLiveMossBD = New Global.System.Data.DataColumn("LiveMossBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiveMossBD)
            Me.columnDeadMossBD = New Global.System.Data.DataColumn("DeadMossBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeadMossBD)
            Me.columnUpperDuffBD = New Global.System.Data.DataColumn("UpperDuffBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpperDuffBD)
            Me.columnLowerDuffBD = New Global.System.Data.DataColumn("LowerDuffBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLowerDuffBD)
            Me.columnLichenBD = New Global.System.Data.DataColumn("LichenBD", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLichenBD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnExpDLFuConSt}, true))
            Me.columnExpDLFuConSt.AllowDBNull = false
            Me.columnExpDLFuConSt.Unique = true
            Me.columnExpDLFuConSt.MaxLength = 50
            Me.columnLittBD.AllowDBNull = false
            Me.columnLiveMossBD.AllowDBNull = false
            Me.columnDeadMossBD.AllowDBNull = false
            Me.columnUpperDuffBD.AllowDBNull = false
            Me.columnLowerDuffBD.AllowDBNull = false
            Me.columnLichenBD.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFuelConstants_ExpDLRow() As FuelConstants_ExpDLRow
            Return CType(Me.NewRow,FuelConstants_ExpDLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FuelConstants_ExpDLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FuelConstants_ExpDLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FuelConstants_ExpDLRowChangedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_ExpDLRowChanged(Me, New FuelConstants_ExpDLRowChangeEvent(CType(e.Row,FuelConstants_ExpDLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FuelConstants_ExpDLRowChangingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_ExpDLRowChanging(Me, New FuelConstants_ExpDLRowChangeEvent(CType(e.Row,FuelConstants_ExpDLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FuelConstants_ExpDLRowDeletedEvent) Is Nothing) Then
                RaiseEvent FuelConstants_ExpDLRowDeleted(Me, New FuelConstants_ExpDLRowChangeEvent(CType(e.Row,FuelConstants_ExpDLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FuelConstants_ExpDLRowDeletingEvent) Is Nothing) Then
                RaiseEvent FuelConstants_ExpDLRowDeleting(Me, New FuelConstants_ExpDLRowChangeEvent(CType(e.Row,FuelConstants_ExpDLRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFuelConstants_ExpDLRow(ByVal row As FuelConstants_ExpDLRow)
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
            attribute2.FixedValue = "FuelConstants_ExpDLDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class SpeciesPickListRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpeciesPickList As SpeciesPickListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpeciesPickList = CType(Me.Table,SpeciesPickListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickList_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableSpeciesPickList.SpeciesPickList_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSpeciesPickList.SpeciesPickList_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickList_RegistrationUnitGUID() As System.Guid
            Get
                Return CType(Me(Me.tableSpeciesPickList.SpeciesPickList_RegistrationUnitGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableSpeciesPickList.SpeciesPickList_RegistrationUnitGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickList_Name() As String
            Get
                Return CType(Me(Me.tableSpeciesPickList.SpeciesPickList_NameColumn),String)
            End Get
            Set
                Me(Me.tableSpeciesPickList.SpeciesPickList_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickList_Describe() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeciesPickList.SpeciesPickList_DescribeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeciesPickList_Describe' in table 'SpeciesPickList' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeciesPickList.SpeciesPickList_DescribeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickList_UV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeciesPickList.SpeciesPickList_UV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeciesPickList_UV1' in table 'SpeciesPickList' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeciesPickList.SpeciesPickList_UV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickList_UV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeciesPickList.SpeciesPickList_UV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeciesPickList_UV2' in table 'SpeciesPickList' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeciesPickList.SpeciesPickList_UV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpeciesPickList_UV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpeciesPickList.SpeciesPickList_UV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpeciesPickList_UV3' in table 'SpeciesPickList' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSpeciesPickList.SpeciesPickList_UV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeciesPickList_DescribeNull() As Boolean
            Return Me.IsNull(Me.tableSpeciesPickList.SpeciesPickList_DescribeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeciesPickList_DescribeNull()
            Me(Me.tableSpeciesPickList.SpeciesPickList_DescribeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeciesPickList_UV1Null() As Boolean
            Return Me.IsNull(Me.tableSpeciesPickList.SpeciesPickList_UV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeciesPickList_UV1Null()
            Me(Me.tableSpeciesPickList.SpeciesPickList_UV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeciesPickList_UV2Null() As Boolean
            Return Me.IsNull(Me.tableSpeciesPickList.SpeciesPickList_UV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeciesPickList_UV2Null()
            Me(Me.tableSpeciesPickList.SpeciesPickList_UV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeciesPickList_UV3Null() As Boolean
            Return Me.IsNull(Me.tableSpeciesPickList.SpeciesPickList_UV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeciesPickList_UV3Null()
            Me(Me.tableSpeciesPickList.SpeciesPickList_UV3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMM_LocalSpecies_SpeciesPickListRows() As MM_LocalSpecies_SpeciesPickListRow()
            Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("SpeciesPickList_MM_LocalSpecies_SpeciesPickList_FK")),MM_LocalSpecies_SpeciesPickListRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AuxSpeciesRow
        Inherits Global.System.Data.DataRow
        
        Private tableAuxSpecies As AuxSpeciesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAuxSpecies = CType(Me.Table,AuxSpeciesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_GUID() As System.Guid
            Get
                Return CType(Me(Me.tableAuxSpecies.AuxSpecies_GUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_RegistrationUnitGUID() As System.Guid
            Get
                Return CType(Me(Me.tableAuxSpecies.AuxSpecies_RegistrationUnitGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_RegistrationUnitGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_DefaultLifeFormGUID() As System.Guid
            Get
                Return CType(Me(Me.tableAuxSpecies.AuxSpecies_DefaultLifeFormGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_DefaultLifeFormGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_Symbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuxSpecies.AuxSpecies_SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxSpecies_Symbol' in table 'AuxSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_SymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_ScientificName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuxSpecies.AuxSpecies_ScientificNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxSpecies_ScientificName' in table 'AuxSpecies' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_ScientificNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_ITIS_TSN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAuxSpecies.AuxSpecies_ITIS_TSNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxSpecies_ITIS_TSN' in table 'AuxSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_ITIS_TSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_Family() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuxSpecies.AuxSpecies_FamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxSpecies_Family' in table 'AuxSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_FamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_Genus() As String
            Get
                Try 
                    Return CType(Me(Me.tableAuxSpecies.AuxSpecies_GenusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AuxSpecies_Genus' in table 'AuxSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_GenusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_IsUnknown() As Boolean
            Get
                Return CType(Me(Me.tableAuxSpecies.AuxSpecies_IsUnknownColumn),Boolean)
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_IsUnknownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_IsUnlisted() As Boolean
            Get
                Return CType(Me(Me.tableAuxSpecies.AuxSpecies_IsUnlistedColumn),Boolean)
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_IsUnlistedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AuxSpecies_NotBiological() As Boolean
            Get
                Return CType(Me(Me.tableAuxSpecies.AuxSpecies_NotBiologicalColumn),Boolean)
            End Get
            Set
                Me(Me.tableAuxSpecies.AuxSpecies_NotBiologicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LU_LifeFormRow() As LU_LifeFormRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("LU_LifeForm_AuxSpecies_FK")),LU_LifeFormRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("LU_LifeForm_AuxSpecies_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxSpecies_SymbolNull() As Boolean
            Return Me.IsNull(Me.tableAuxSpecies.AuxSpecies_SymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxSpecies_SymbolNull()
            Me(Me.tableAuxSpecies.AuxSpecies_SymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
