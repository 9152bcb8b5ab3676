Partial Public Class PELTALINDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AuxSpeciesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxSpecies_ScientificNameNull() As Boolean
            Return Me.IsNull(Me.tableAuxSpecies.AuxSpecies_ScientificNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxSpecies_ScientificNameNull()
            Me(Me.tableAuxSpecies.AuxSpecies_ScientificNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxSpecies_ITIS_TSNNull() As Boolean
            Return Me.IsNull(Me.tableAuxSpecies.AuxSpecies_ITIS_TSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxSpecies_ITIS_TSNNull()
            Me(Me.tableAuxSpecies.AuxSpecies_ITIS_TSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxSpecies_FamilyNull() As Boolean
            Return Me.IsNull(Me.tableAuxSpecies.AuxSpecies_FamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxSpecies_FamilyNull()
            Me(Me.tableAuxSpecies.AuxSpecies_FamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuxSpecies_GenusNull() As Boolean
            Return Me.IsNull(Me.tableAuxSpecies.AuxSpecies_GenusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuxSpecies_GenusNull()
            Me(Me.tableAuxSpecies.AuxSpecies_GenusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLocalSpeciesRows() As LocalSpeciesRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("AuxSpecies_LocalSpecies_FK")),LocalSpeciesRow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CandidatePlotRow
        Inherits Global.System.Data.DataRow
        
        Private tableCandidatePlot As CandidatePlotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCandidatePlot = CType(Me.Table,CandidatePlotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_GUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableCandidatePlot.CandidatePlot_GUIDColumn)
                If (value Is Nothing) Then
                    Return Global.System.Guid.Empty
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_RegistrationUnitGUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableCandidatePlot.CandidatePlot_RegistrationUnitGUIDColumn)
                If (value Is Nothing) Then
                    Return Global.System.Guid.Empty
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_RegistrationUnitGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_ProjectUnit_GUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableCandidatePlot.CandidatePlot_ProjectUnit_GUIDColumn)
                If (value Is Nothing) Then
                    Return Global.System.Guid.Empty
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_ProjectUnit_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_Name() As String
            Get
                Return CType(Me(Me.tableCandidatePlot.CandidatePlot_NameColumn),String)
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_UTM_X() As Double
            Get
                Return CType(Me(Me.tableCandidatePlot.CandidatePlot_UTM_XColumn),Double)
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_UTM_XColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_UTM_Y() As Double
            Get
                Return CType(Me(Me.tableCandidatePlot.CandidatePlot_UTM_YColumn),Double)
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_UTM_YColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_UTMzone() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_UTMzoneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_UTMzone' in table 'CandidatePlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_UTMzoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_CreateDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_CreateDate' in table 'CandidatePlot' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_CreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_DNBRpoint() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_DNBRpointColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_DNBRpoint' in table 'CandidatePlot' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_DNBRpointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_DNBRmean() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_DNBRmeanColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_DNBRmean' in table 'CandidatePlot' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_DNBRmeanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_DBNRmin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_DBNRminColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_DBNRmin' in table 'CandidatePlot' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_DBNRminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_DNBRmax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_DNBRmaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_DNBRmax' in table 'CandidatePlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_DNBRmaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_Accept() As Boolean
            Get
                Return CType(Me(Me.tableCandidatePlot.CandidatePlot_AcceptColumn),Boolean)
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_AcceptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_Reject() As Boolean
            Get
                Return CType(Me(Me.tableCandidatePlot.CandidatePlot_RejectColumn),Boolean)
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_RejectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_RejectWhy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_RejectWhyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_RejectWhy' in table 'CandidatePlot' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_RejectWhyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_Comment() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_CommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_Comment' in table 'CandidatePlot' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_CommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_UV1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_UV1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_UV1' in table 'CandidatePlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_UV1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_UV2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_UV2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_UV2' in table 'CandidatePlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_UV2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CandidatePlot_UV3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCandidatePlot.CandidatePlot_UV3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CandidatePlot_UV3' in table 'CandidatePlot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCandidatePlot.CandidatePlot_UV3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectUnitRow() As ProjectUnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProjectUnit_CandidatePlot_FK")),ProjectUnitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProjectUnit_CandidatePlot_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistrationUnitRow() As RegistrationUnitRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("RegistrationUnit_CandidatePlot_FK")),RegistrationUnitRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("RegistrationUnit_CandidatePlot_FK"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_UTMzoneNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_UTMzoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_UTMzoneNull()
            Me(Me.tableCandidatePlot.CandidatePlot_UTMzoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_CreateDateNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_CreateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_CreateDateNull()
            Me(Me.tableCandidatePlot.CandidatePlot_CreateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_DNBRpointNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_DNBRpointColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_DNBRpointNull()
            Me(Me.tableCandidatePlot.CandidatePlot_DNBRpointColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_DNBRmeanNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_DNBRmeanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_DNBRmeanNull()
            Me(Me.tableCandidatePlot.CandidatePlot_DNBRmeanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_DBNRminNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_DBNRminColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_DBNRminNull()
            Me(Me.tableCandidatePlot.CandidatePlot_DBNRminColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_DNBRmaxNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_DNBRmaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_DNBRmaxNull()
            Me(Me.tableCandidatePlot.CandidatePlot_DNBRmaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_RejectWhyNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_RejectWhyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_RejectWhyNull()
            Me(Me.tableCandidatePlot.CandidatePlot_RejectWhyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_CommentNull() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_CommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_CommentNull()
            Me(Me.tableCandidatePlot.CandidatePlot_CommentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_UV1Null() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_UV1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_UV1Null()
            Me(Me.tableCandidatePlot.CandidatePlot_UV1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_UV2Null() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_UV2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_UV2Null()
            Me(Me.tableCandidatePlot.CandidatePlot_UV2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCandidatePlot_UV3Null() As Boolean
            Return Me.IsNull(Me.tableCandidatePlot.CandidatePlot_UV3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCandidatePlot_UV3Null()
            Me(Me.tableCandidatePlot.CandidatePlot_UV3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FuelConstants_FWDRow
        Inherits Global.System.Data.DataRow
        
        Private tableFuelConstants_FWD As FuelConstants_FWDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFuelConstants_FWD = CType(Me.Table,FuelConstants_FWDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FWDFuConSt() As String
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.FWDFuConStColumn),String)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.FWDFuConStColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QMD1() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.QMD1Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.QMD1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QMD10() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.QMD10Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.QMD10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QMD100() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.QMD100Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.QMD100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHC1() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.NHC1Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.NHC1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHC10() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.NHC10Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.NHC10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NHC100() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.NHC100Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.NHC100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SG1() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.SG1Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.SG1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SG10() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.SG10Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.SG10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SG100() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_FWD.SG100Column),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_FWD.SG100Column) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FuelConstants_VegRow
        Inherits Global.System.Data.DataRow
        
        Private tableFuelConstants_Veg As FuelConstants_VegDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFuelConstants_Veg = CType(Me.Table,FuelConstants_VegDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VegFuCon() As String
            Get
                Return CType(Me(Me.tableFuelConstants_Veg.VegFuConColumn),String)
            End Get
            Set
                Me(Me.tableFuelConstants_Veg.VegFuConColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VegBD() As Double
            Get
                Return CType(Me(Me.tableFuelConstants_Veg.VegBDColumn),Double)
            End Get
            Set
                Me(Me.tableFuelConstants_Veg.VegBDColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LocalSpeciesRow
        Inherits Global.System.Data.DataRow
        
        Private tableLocalSpecies As LocalSpeciesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLocalSpecies = CType(Me.Table,LocalSpeciesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_GUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableLocalSpecies.LocalSpecies_GUIDColumn)
                If (value Is Nothing) Then
                    Return Global.System.Guid.Empty
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_GUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_RegistrationUnitGUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableLocalSpecies.LocalSpecies_RegistrationUnitGUIDColumn)
                If (value Is Nothing) Then
                    Return Global.System.Guid.Empty
                Else
                    Return CType(value,Global.System.Guid)
                End If
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_RegistrationUnitGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_MasterSpeciesGUID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableLocalSpecies.LocalSpecies_MasterSpeciesGUIDColumn)
                    If (value Is Nothing) Then
                        Return Global.System.Guid.Empty
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_MasterSpeciesGUID' in table 'LocalSpecies' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_MasterSpeciesGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_AuxSpeciesGUID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableLocalSpecies.LocalSpecies_AuxSpeciesGUIDColumn)
                    If (value Is Nothing) Then
                        Return Global.System.Guid.Empty
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_AuxSpeciesGUID' in table 'LocalSpecies' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_AuxSpeciesGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Symbol() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_SymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_Symbol' in table 'LocalSpecies' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_SymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLocalSpecies.LocalSpecies_DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_Description' in table 'LocalSpecies' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LocalSpecies_PreferedLifeForm_GUID() As Global.System.Guid
            Get
                Try 
                    Dim value As Object = Me(Me.tableLocalSpecies.LocalSpecies_PreferedLifeForm_GUIDColumn)
                    If (value Is Nothing) Then
                        Return Global.System.Guid.Empty
                    Else
                        Return CType(value,Global.System.Guid)
                    End If
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocalSpecies_PreferedLifeForm_GUID' in table 'LocalSpecies'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLocalSpecies.LocalSpecies_PreferedLifeForm_GUIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
