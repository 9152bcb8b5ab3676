''' <summary>
''' Holds the data entry for one method within one sample event. It builds two in-memory tables
''' whose columns come from the method's sample attribute and method attribute definitions, loads
''' them from XML files in a folder per registration unit, and exposes views filtered to the current
''' event. Sample rows link to the event through SampleData_SampleEvent_GUID, and method attribute
''' rows link to a sample row through AttributeData_SampleRow_GUID. The method view shows only the
''' rows tied to the first sample row in the event's view. TableNewRow handlers fill keys, links,
''' defaults and rolled-down values as rows are created, HasErrors checks the visible rows against
''' each attribute's rules, and Save writes both tables back; instances for related methods can be
''' registered and fetched by method GUID.
''' </summary>
Public Class MethodEntryDetails
    ''' <summary>
    ''' Source of the attribute definitions, data types, registration unit and local species lookups
    ''' that the tables, handlers and checks read.
    ''' </summary>
    Private _DataSet As PELTALINDataSet
    Private _MethodRow As PELTALINDataSet.MethodRow
    Private _Connection As SqlServerCe.SqlCeConnection
    Private _SampleEventRow As PELTALINDataSet.SampleEventRow
    ''' <summary>
    ''' Built by CreateSampleAttributeDataTable: two key columns, then one AttributeDataColumn for
    ''' each sample attribute of the method.
    ''' </summary>
    Private _SampleAttributeTable As AttributeDataTable
    ''' <summary>
    ''' Built by CreateMethodAttributeDataTable: a row key and a link to a sample row, then one
    ''' AttributeDataColumn for each method attribute.
    ''' </summary>
    Private _MethodAttributeTable As AttributeDataTable
    ''' <summary>
    ''' Shows only the sample rows of the current sample event; both handlers and HasErrors read it.
    ''' </summary>
    Private _SampleAttributeDataView As DataView
    ''' <summary>
    ''' Shows only the attribute rows linked to the first sample row in _SampleAttributeDataView, or
    ''' none when the event has no sample row.
    ''' </summary>
    Private _MethodAttributeDataView As DataView
    Private _RegistrationUnit_GUID As Guid
    ''' <summary>
    ''' Folder that holds both table files; each file is named by its table's name.
    ''' </summary>
    Private _OutputDir As String
    ''' <summary>
    ''' Other instances keyed by method GUID; AddRelatedDataTableTableAdapter fills it and
    ''' GetRelatedDataTableTableAdapters reads it.
    ''' </summary>
    Private _RelatedTableAdapters As New Dictionary(Of Guid, MethodEntryDetails)

    Public Sub New(ByVal myConnection As SqlServerCe.SqlCeConnection, _
                    ByVal CurrentDataSet As PELTALINDataSet, _
                    ByVal MethodRow As PELTALINDataSet.MethodRow, _
                    ByVal SampleEventRow As PELTALINDataSet.SampleEventRow _
                   )
        ' Everything after the first failing step is skipped, and only a message is shown, so
        ' fields assigned later stay Nothing.
        Try
            _MethodRow = MethodRow
            _SampleEventRow = SampleEventRow
            _Connection = myConnection
            _DataSet = CurrentDataSet
            Dim taName_Sample As String = "" & _MethodRow.Method_GUID.ToString() & "_Sample"
            Dim taName_Attribute As String = "" & _MethodRow.Method_GUID.ToString() & "_Attribute"
            ' The table names, the method GUID plus "_Sample" or "_Attribute", double as the file
            ' names read here and written by Save.
            _SampleAttributeTable = CreateSampleAttributeDataTable(CurrentDataSet, MethodRow.Method_GUID, MethodRow.Method_GUID.ToString() & "_Sample")
            _MethodAttributeTable = CreateMethodAttributeDataTable(CurrentDataSet, MethodRow.Method_GUID, MethodRow.Method_GUID.ToString() & "_Attribute")
            ' Takes the registration unit from the first row of that table, so the folder differs
            ' per unit; an empty table throws and ends the constructor through the Catch.
            _RegistrationUnit_GUID = CType(_DataSet.RegistrationUnit.Rows(0), PELTALINDataSet.RegistrationUnitRow).RegistrationUnit_GUID
            _OutputDir = "\My Documents\PELTALIN\" & _RegistrationUnit_GUID.ToString()
            Dim SampleAttributeFi As New IO.FileInfo(_OutputDir & "\" & _SampleAttributeTable.TableName)
            Dim MethodAttributeFi As New IO.FileInfo(_OutputDir & "\" & _MethodAttributeTable.TableName)
            ' The method attribute file is read only inside this check, so when the sample file is
            ' absent it is ignored even if it exists.
            If SampleAttributeFi.Exists Then
                _SampleAttributeTable.ReadXml(_OutputDir & "\" & _SampleAttributeTable.TableName)
                If MethodAttributeFi.Exists Then
                    _MethodAttributeTable.ReadXml(_OutputDir & "\" & _MethodAttributeTable.TableName)
                End If
            End If
            ' Restricts the sample view to rows whose event link equals this event's GUID; rows of
            ' other events stay in the table and are saved with it.
            _SampleAttributeDataView = New DataView(_SampleAttributeTable, _
                                                   GetFilterStringByGUIDs( _
                                                   "SampleData_SampleEvent_GUID", _
                                                   _SampleEventRow.SampleEvent_GUID), _
                                                   "", DataViewRowState.CurrentRows)
            ' Attribute rows hang off the first sample row the view shows; with no sample row, the
            ' filter uses Guid.Empty, so only rows linked to that value would show.
            If _SampleAttributeDataView.Count > 0 Then
                _MethodAttributeDataView = New DataView(_MethodAttributeTable, _
                                       GetFilterStringByGUIDs( _
                                           "AttributeData_SampleRow_GUID", _
                                           _SampleAttributeDataView(0).Row("SampleData_SampleRow_GUID")), _
                                       "", DataViewRowState.CurrentRows)
            Else
                _MethodAttributeDataView = New DataView(_MethodAttributeTable, _
                                           GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", Guid.Empty), _
                                           "", DataViewRowState.CurrentRows)
            End If
            ' Attached after the views exist, because both handlers read the views when a row is
            ' created.
            AddHandler _SampleAttributeTable.TableNewRow, AddressOf SampleDataTable_AddingNew
            AddHandler _MethodAttributeTable.TableNewRow, AddressOf AttributeDataTable_AddingNew
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when NewRow is called on the sample table, before the row is added: it links the row to
    ''' the event, gives it a fresh key, marks it visited and applies the attribute defaults.
    ''' </summary>
    Private Sub SampleDataTable_AddingNew(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
        Try
            If _SampleEventRow Is Nothing Then
                e.Row("SampleData_SampleEvent_GUID") = New Guid()
            Else
                e.Row("SampleData_SampleEvent_GUID") = _SampleEventRow.SampleEvent_GUID
            End If
            e.Row("SampleData_SampleRow_GUID") = System.Guid.NewGuid
            ' Visited is not one of the two columns CreateSampleAttributeDataTable adds, so the
            ' table must get it from an attribute field or the loaded schema; if it has no such
            ' column, this line throws and the message skips the defaults below.
            e.Row("Visited") = True
            ' The new row is still detached and is not counted in the view. When it is the
            ' event's first sample row, the attribute filter moves to it, since new attribute
            ' rows link to the first row of the event's view. A later sample row leaves the filter
            ' on that first row.
            If _SampleAttributeDataView.Count = 0 Then
                _MethodAttributeDataView.RowFilter = GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", e.Row("SampleData_SampleRow_GUID"))
            End If

            ' Each attribute whose default is set and not empty writes it as text into the new
            ' row, and the column converts it to its own type; for example "0" in a Double column
            ' becomes 0.0.
            For Each c As DataColumn In SampleAttributeDataTable.Columns
                If TypeOf c Is AttributeDataColumn Then
                    Dim myColLookAtt As PELTALINDataSet.SampleAttributeRow = CType(CType(c, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow)
                    If Not myColLookAtt.IsSampleAtt_Value_DefaultNull AndAlso Not myColLookAtt.SampleAtt_Value_Default = "" Then
                        e.Row(myColLookAtt.SampleAtt_FieldName) = myColLookAtt.SampleAtt_Value_Default
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when NewRow is called on the attribute table: it makes sure a sample row exists, links
    ''' the new row to it, gives it a fresh key, then copies rolled-down values and applies
    ''' defaults.
    ''' </summary>
    Private Sub AttributeDataTable_AddingNew(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs)
        Try
            ' Creating the event's first attribute row also creates its sample row. NewRow raises
            ' SampleDataTable_AddingNew, which sets the event and key before Rows.Add.
            If _SampleAttributeDataView.Count = 0 Then
                _SampleAttributeTable.Rows.Add(_SampleAttributeTable.NewRow)
            End If
            ' This is reached only if the added sample row does not show in the event's view.
            If _SampleAttributeDataView.Count = 0 Then
                Throw New Exception("Collection has begun, and there is not sampledata row...this should never happen.")
            End If
            ' New attribute rows always link to the first sample row of the event's view, the same
            ' row the attribute view's filter points at.
            e.Row("AttributeData_SampleRow_GUID") = _SampleAttributeDataView(0).Row("SampleData_SampleRow_GUID")
            e.Row("AttributeData_DataRow_GUID") = System.Guid.NewGuid
            ' For each attribute column, rolldown runs first and the default second, so a set
            ' default wins; for example a rolldown column whose last row holds 5 and whose default
            ' is "1" starts at 1.
            For Each c As DataColumn In _MethodAttributeTable.Columns
                If TypeOf c Is AttributeDataColumn Then
                    ' Columns without rolldown copy nothing here; only the default below can fill
                    ' them.
                    If Not CType(CType(c, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow).MethodAtt_Rolldown Then
                    ElseIf MethodAttributeDataView.Count > 0 Then
                        ' Copies from the last row the attribute view shows; the new row is still
                        ' detached and not counted, and the view's sort string is empty.
                        e.Row(c.ColumnName) = MethodAttributeDataView(MethodAttributeDataView.Count - 1).Row(c.ColumnName)
                    End If
                    Dim myColLookAtt As PELTALINDataSet.MethodAttributeRow = CType(CType(c, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow)
                    If Not myColLookAtt.IsMethodAtt_Value_DefaultNull AndAlso Not myColLookAtt.MethodAtt_Value_Default = "" Then
                        e.Row(myColLookAtt.MethodAtt_FieldName) = myColLookAtt.MethodAtt_Value_Default
                    End If
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Accessors for the rows given to the constructor.
    ''' </summary>
    Public Function MethodRow() As PELTALINDataSet.MethodRow
        Return _MethodRow
    End Function
    Public Function SampleEventRow() As PELTALINDataSet.SampleEventRow
        Return _SampleEventRow
    End Function

    'unfortionatly sample and method attribute tables are created new each time.  If the table is changed by 
    'Add, Update, or Delet is would be good to disconnect it from the data base, or be sure to keep the table
    ' in it's self referencing, which although I have not tried, I don’t think it is possible, but then all a 
    ' need to be done is in the create data table function would be test if the data table already exists, 
    ' and instead of creating a new table, return the existing table.
    Public Function SampleAttributeDataTable() As DataTable
        Return _SampleAttributeTable
    End Function
    ''' <summary>
    ''' Returns the live table itself; rows added through it still raise
    ''' AttributeDataTable_AddingNew.
    ''' </summary>
    Public Function MethodAttributeDataTable() As DataTable
        Return _MethodAttributeTable
    End Function


    ''' <summary>
    ''' The views are made once in the constructor; Reload only changes their RowFilter, so a caller
    ''' holding a view keeps seeing the current rows.
    ''' </summary>
    Public Function SampleAttributeDataView() As DataView
        Return _SampleAttributeDataView
    End Function
    Public Function MethodAttributeDataView() As DataView
        Return _MethodAttributeDataView
    End Function
    ''' <summary>
    ''' Creates the folder if needed, writes each table with its schema to the file named by the
    ''' table, and accepts changes only after both writes succeed; on any failure it shows the
    ''' message and returns False.
    ''' </summary>
    Public Function Save() As Boolean
        Try
            Dim MyDirInfo As New IO.DirectoryInfo(_OutputDir)
            If Not MyDirInfo.Exists Then
                MyDirInfo.Create()
            End If
            _SampleAttributeTable.WriteXml(_OutputDir & "\" & _SampleAttributeTable.TableName, XmlWriteMode.WriteSchema)
            _MethodAttributeTable.WriteXml(_OutputDir & "\" & _MethodAttributeTable.TableName, XmlWriteMode.WriteSchema)
            ' If the second write throws, the first file is already written but neither table has
            ' accepted its changes yet.
            _SampleAttributeTable.AcceptChanges()
            _MethodAttributeTable.AcceptChanges()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Checks every row in both views and marks each failing cell with SetColumnError, so a bound
    ''' grid can show the message. It keeps going after a failure and returns True if any check
    ''' failed. Only rows of the current event and its first sample row are checked.
    ''' </summary>
    Public Function HasErrors() As Boolean
        Dim Errors As Boolean = False
        For Each drv As DataRowView In _MethodAttributeDataView
            Dim r As System.Data.DataRow = drv.Row
            ' EndEdit commits a pending edit so the checks read the value the user entered;
            ' ClearErrors drops the marks from an earlier call.
            r.EndEdit()
            r.ClearErrors()
            For Each c As DataColumn In _MethodAttributeTable.Columns
                ' Schema-level null check; an attribute column that also forbids null gets the
                ' same message again below.
                If Not c.AllowDBNull AndAlso IsDBNull(r(c.ColumnName)) Then
                    r.SetColumnError(c.ColumnName, "Null Values Not Allowed")
                    Errors = True
                End If
                If TypeOf c Is AttributeDataColumn Then
                    Dim MyAttr As PELTALINDataSet.MethodAttributeRow = CType(CType(c, AttributeDataColumn).AttributeRow, PELTALINDataSet.MethodAttributeRow)
                    ' A null value in a column whose attribute allows null skips every other
                    ' check.
                    If Not MyAttr.MethodAtt_AllowNull AndAlso IsDBNull(r(c.ColumnName)) Then
                        r.SetColumnError(c.ColumnName, "Null Values Not Allowed")
                        Errors = True
                    Else
                        If Not IsDBNull(r(c.ColumnName)) Then
                            'Has data
                            'Check ListOnly
                            If MyAttr.GetMethodAttributeCodeRows.Length > 0 And MyAttr.MethodAtt_LimitToList Then
                                Dim IncludesCode As Boolean = False
                                For Each Code As PELTALINDataSet.MethodAttributeCodeRow In MyAttr.GetMethodAttributeCodeRows
                                    If Code.MethodAttributeCode_Code.Equals(r(c.ColumnName)) Then
                                        IncludesCode = True
                                    End If
                                Next
                                If Not IncludesCode Then
                                    r.SetColumnError(c.ColumnName, "Code is limit to list, this value is not in the list")
                                    Errors = True
                                End If
                            End If

                            'Check LocalSpecies
                            If MyAttr.MethodAtt_DataType_GUID = New Guid("80859F74-8B8D-4D47-9110-BF154E06F5F1") And MyAttr.MethodAtt_LimitToList Then
                                Dim mySpeciesRow As PELTALINDataSet.LocalSpeciesRow = Nothing
                                mySpeciesRow = _DataSet.LocalSpecies.FindByLocalSpecies_GUID(r(c.ColumnName))
                                If mySpeciesRow Is Nothing Then
                                    r.SetColumnError(c.ColumnName, "Species not in LocalSpecies")
                                    Errors = True
                                End If
                            End If

                            'Check decimal places
                            If Not MyAttr.IsMethodAtt_DecimalPlacesNull _
                      And MyAttr.MethodAtt_DataType_GUID = New Guid("8afa371f-6e79-44e2-aa53-a07d8c4e4bc9") _
                      Then
                                ' Counts the characters after the first '.' in the value's text.
                                ' For 3.14159 with two places allowed, '.' is at 1 and 7 - 1 - 1 =
                                ' 5 > 2, so it fails; a value whose text has no '.', such as 42,
                                ' passes.
                                Dim MyPeriodPosition As Integer = r(c.ColumnName).ToString.IndexOf("."c)
                                If MyPeriodPosition >= 0 AndAlso (r(c.ColumnName).ToString.Length - MyPeriodPosition - 1) > MyAttr.MethodAtt_DecimalPlaces Then
                                    r.SetColumnError(c.ColumnName, "Too many Decimal Places: " & MyAttr.MethodAtt_DecimalPlaces)
                                    Errors = True
                                End If
                            End If

                            'Check Min and Max
                            If Not MyAttr.IsMethodAtt_Value_MaximumNull Then
                                Try
                                    ' Both the value and the bound are compared as Double. If
                                    ' either fails to parse, the cell is marked "Invalid Value"
                                    ' and counts as an error.
                                    If Double.Parse(r(c.ColumnName).ToString) > Double.Parse(MyAttr.MethodAtt_Value_Maximum) Then
                                        r.SetColumnError(c.ColumnName, "Maximum value of this column is: " & MyAttr.MethodAtt_Value_Maximum)
                                        Errors = True
                                    End If
                                Catch ex As Exception
                                    r.SetColumnError(c.ColumnName, "Invalid Value")
                                    Errors = True
                                End Try
                            End If
                            If Not MyAttr.IsMethodAtt_Value_MinimumNull Then
                                Try
                                    ' Same parsing as the maximum check, so a value that fails to
                                    ' parse is marked "Invalid Value" a second time.
                                    If Double.Parse(r(c.ColumnName).ToString) < Double.Parse(MyAttr.MethodAtt_Value_Minimum) Then
                                        r.SetColumnError(c.ColumnName, "Minimum value of this column is: " & MyAttr.MethodAtt_Value_Minimum)
                                        Errors = True
                                    End If
                                Catch ex As Exception
                                    r.SetColumnError(c.ColumnName, "Invalid Value")
                                    Errors = True
                                End Try
                            End If

                            'Check has to be less than x characters
                            If Not MyAttr.IsMethodAtt_Value_LengthNull AndAlso MyAttr.MethodAtt_Value_Length > 0 Then
                                If r(c.ColumnName).ToString.Length > MyAttr.MethodAtt_Value_Length Then
                                    r.SetColumnError(c.ColumnName, "Maximum length of this column is: " & MyAttr.MethodAtt_Value_Length)
                                    Errors = True
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Next
        ' Sample rows get the same null, decimal place, range and length checks, but not the code
        ' list or species checks.
        For Each drv As DataRowView In _SampleAttributeDataView
            Dim r As System.Data.DataRow = drv.Row
            r.EndEdit()
            r.ClearErrors()
            For Each c As DataColumn In _SampleAttributeTable.Columns
                If Not c.AllowDBNull AndAlso IsDBNull(r(c.ColumnName)) Then
                    r.SetColumnError(c.ColumnName, "Null Values Not Allowed")
                    Errors = True
                End If
                If TypeOf c Is AttributeDataColumn Then
                    Dim myAtt As PELTALINDataSet.SampleAttributeRow = CType(CType(c, AttributeDataColumn).AttributeRow, PELTALINDataSet.SampleAttributeRow)
                    If Not myAtt.SampleAtt_AllowNull AndAlso IsDBNull(r(c.ColumnName)) Then
                        r.SetColumnError(c.ColumnName, "Null Values Not Allowed")
                        Errors = True
                    Else
                        If Not IsDBNull(r(c.ColumnName)) Then
                            'Has data
                            'Check decimal places
                            If Not myAtt.IsSampleAtt_DecimalPlacesNull _
                      And myAtt.SampleAtt_DataType_GUID = New Guid("8afa371f-6e79-44e2-aa53-a07d8c4e4bc9") _
                      Then
                                Dim MyPeriodPosition As Integer = r(c.ColumnName).ToString.IndexOf("."c)
                                If MyPeriodPosition >= 0 AndAlso (r(c.ColumnName).ToString.Length - MyPeriodPosition - 1) > myAtt.SampleAtt_DecimalPlaces Then
                                    r.SetColumnError(c.ColumnName, "Too many Decimal Places, maximum: " & myAtt.SampleAtt_DecimalPlaces)
                                    Errors = True
                                End If
                            End If

                            'Check Min and Max
                            If Not myAtt.IsSampleAtt_Value_MaximumNull Then
                                Try
                                    If Double.Parse(r(c.ColumnName).ToString) > Double.Parse(myAtt.SampleAtt_Value_Maximum) Then
                                        r.SetColumnError(c.ColumnName, "Maximum value of this column is: " & myAtt.SampleAtt_Value_Maximum)
                                        Errors = True
                                    End If
                                Catch ex As Exception
                                    r.SetColumnError(c.ColumnName, "Invalid Value")
                                    Errors = True
                                End Try
                            End If
                            If Not myAtt.IsSampleAtt_Value_MinimumNull Then
                                Try
                                    If Double.Parse(r(c.ColumnName).ToString) < Double.Parse(myAtt.SampleAtt_Value_Minimum) Then
                                        r.SetColumnError(c.ColumnName, "Minimum value of this column is: " & myAtt.SampleAtt_Value_Minimum)
                                        Errors = True
                                    End If
                                Catch ex As Exception
                                    r.SetColumnError(c.ColumnName, "Invalid Value")
                                    Errors = True
                                End Try
                            End If

                            'Check has to be less than x characters
                            If Not myAtt.IsSampleAtt_Value_LengthNull AndAlso myAtt.SampleAtt_Value_Length > 0 Then
                                If r(c.ColumnName).ToString.Length > myAtt.SampleAtt_Value_Length Then
                                    r.SetColumnError(c.ColumnName, "Maximum length of this column is: " & myAtt.SampleAtt_Value_Length)
                                    Errors = True
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Next
        Return Errors
    End Function
    ''' <summary>
    ''' Builds the attribute table for a method: a row key, a link to a sample row, then one typed
    ''' column for each method attribute in ascending order of MethodAtt_Order. On any exception it
    ''' shows the message and returns Nothing, and the constructor then fails at its next use of the
    ''' table.
    ''' </summary>
    Public Function CreateMethodAttributeDataTable(ByVal myDataSet As PELTALINDataSet, _
                                             ByVal myMethod_Guid As System.Guid, _
                                             ByVal MyTableName As String) As AttributeDataTable
        Try
            Dim myRetrunTable As New AttributeDataTable(MyTableName, myDataSet.Method.FindByMethod_GUID(myMethod_Guid))
            ' The view filters the dataset's MethodAttribute table to this method and sorts it,
            ' which fixes the column order of the table.
            Dim viewWork As New DataView(myDataSet.MethodAttribute)
            viewWork.RowFilter = _
                   GetFilterStringByGUIDs(myDataSet.MethodAttribute.MethodAtt_Method_GUIDColumn.ToString(), myMethod_Guid)
            viewWork.Sort = myDataSet.MethodAttribute.MethodAtt_OrderColumn.ToString() & " ASC"
            myRetrunTable.Columns.Add("AttributeData_DataRow_GUID", GetType(Guid))
            myRetrunTable.Columns.Add("AttributeData_SampleRow_GUID", GetType(Guid))
            For Each drv As DataRowView In viewWork
                Dim RowWork As PELTALINDataSet.MethodAttributeRow = CType(drv.Row, PELTALINDataSet.MethodAttributeRow)
                Dim typWork As System.Type
                Dim dtWork As PELTALINDataSet.LU_DataTypeRow = myDataSet.LU_DataType.FindByLU_DataType_GUID(RowWork.MethodAtt_DataType_GUID)
                If dtWork Is Nothing Then
                    ' An attribute whose data type GUID has no LU_DataType row stops the whole
                    ' build.
                    Throw New Exception("Invalid DataType in Method Attribute")
                End If
                ' An attribute with code rows gets a String column whatever its data type, so the
                ' column holds code text that HasErrors compares with the code list.
                If RowWork.GetMethodAttributeCodeRows.Length > 0 Then
                    typWork = GetType(String)
                Else
                    ' The data type's name picks the column type, for example "Long" gives Int64
                    ' and "Float" gives Double; any name not listed ends the build.
                    Select Case dtWork.LU_DataType_Name
                        Case "GUID"
                            typWork = GetType(System.Guid)
                        Case "Species"
                            typWork = GetType(System.Guid)
                        Case "Boolean"
                            typWork = GetType(System.Boolean)
                        Case "Long"
                            typWork = GetType(System.Int64)
                        Case "Date/Time"
                            typWork = GetType(System.DateTime)
                        Case "Text"
                            typWork = GetType(System.String)
                        Case "Float"
                            typWork = GetType(System.Double)
                        Case "Memo"
                            typWork = GetType(System.String)
                        Case Else
                            Throw New Exception("Unsupported DataType in Method Attribute")
                    End Select
                End If
                Dim colWork As AttributeDataColumn
                If Not IsDBNull(RowWork.MethodAtt_FieldName) Then
                    colWork = New AttributeDataColumn(RowWork.MethodAtt_FieldName.ToString(), typWork, dtWork)
                Else
                    colWork = New AttributeDataColumn("", typWork, dtWork)
                End If
                With colWork
                    If Not RowWork.IsMethodAtt_CaptionNull Then
                        .Caption = RowWork.MethodAtt_Caption.ToString()
                    Else
                        .Caption = ""
                    End If
                    ' Links the column to its definition row; the handlers and HasErrors read
                    ' defaults, rolldown, limits and lists through this link.
                    .AttributeRow = RowWork
                End With
                myRetrunTable.Columns.Add(colWork)
            Next
            Return myRetrunTable
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Sample counterpart of CreateMethodAttributeDataTable: a row key and an event link, then one
    ''' typed column for each sample attribute of the method in ascending order of SampleAtt_Order,
    ''' with the same type rules and the same Nothing result on failure.
    ''' </summary>
    Public Function CreateSampleAttributeDataTable(ByVal myDataSet As PELTALINDataSet, _
                                             ByVal myMethod_Guid As System.Guid, _
                                             ByVal MyTableName As String) As AttributeDataTable
        Try
            Dim myRetrunTable As New AttributeDataTable(MyTableName, myDataSet.Method.FindByMethod_GUID(myMethod_Guid))
            Dim viewWork As New DataView(myDataSet.SampleAttribute)
            viewWork.RowFilter = _
                   GetFilterStringByGUIDs(myDataSet.SampleAttribute.SampleAtt_Method_GUIDColumn.ToString(), myMethod_Guid)
            viewWork.Sort = myDataSet.SampleAttribute.SampleAtt_OrderColumn.ToString() & " ASC"
            ' These two columns carry the keys that SampleDataTable_AddingNew fills and that the
            ' views filter on.
            myRetrunTable.Columns.Add("SampleData_SampleRow_GUID", GetType(Guid))
            myRetrunTable.Columns.Add("SampleData_SampleEvent_GUID", GetType(Guid))
            For Each drv As DataRowView In viewWork
                Dim RowWork As PELTALINDataSet.SampleAttributeRow = CType(drv.Row, PELTALINDataSet.SampleAttributeRow)
                Dim typWork As System.Type
                Dim dtWork As PELTALINDataSet.LU_DataTypeRow = myDataSet.LU_DataType.FindByLU_DataType_GUID(RowWork.SampleAtt_DataType_GUID)
                If dtWork Is Nothing Then
                    Throw New Exception("Invalid DataType in Sample Attribute")
                End If
                If RowWork.GetSampleAttributeCodeRows.Length > 0 Then
                    typWork = GetType(String)
                Else
                    Select Case dtWork.LU_DataType_Name.ToString()
                        Case "GUID"
                            typWork = GetType(System.Guid)
                        Case "Species"
                            typWork = GetType(System.Guid)
                        Case "Boolean"
                            typWork = GetType(System.Boolean)
                        Case "Long"
                            typWork = GetType(System.Int64)
                        Case "Date/Time"
                            typWork = GetType(System.DateTime)
                        Case "Text"
                            typWork = GetType(System.String)
                        Case "Float"
                            typWork = GetType(System.Double)
                        Case "Memo"
                            typWork = GetType(System.String)
                        Case Else
                            Throw New Exception("Unsupported DataType in Method Attribute")
                    End Select
                End If
                Dim colWork As AttributeDataColumn
                If Not IsDBNull(RowWork.SampleAtt_FieldName) Then
                    colWork = New AttributeDataColumn(RowWork.SampleAtt_FieldName.ToString(), typWork, dtWork)
                Else
                    colWork = New AttributeDataColumn("", typWork, dtWork)
                End If
                With colWork
                    If Not RowWork.IsSampleAtt_CaptionNull Then
                        .Caption = RowWork.SampleAtt_Caption.ToString()
                    Else
                        .Caption = ""
                    End If
                    .AttributeRow = RowWork
                End With
                myRetrunTable.Columns.Add(colWork)
            Next
            Return myRetrunTable
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Returns this instance for its own method GUID, otherwise the registered one; an unregistered
    ''' GUID makes the dictionary throw, which shows the message and returns Nothing.
    ''' </summary>
    Public Function GetRelatedDataTableTableAdapters(ByVal MethodGUID As Guid) As MethodEntryDetails
        Try
            If _MethodRow.Method_GUID = MethodGUID Then
                Return Me
            Else
                Return _RelatedTableAdapters(MethodGUID)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return Nothing
    End Function
    Public Sub AddRelatedDataTableTableAdapter(ByVal MethodGUID As Guid, ByVal TableAdapter As MethodEntryDetails)
        Try
            ' The first instance registered for a GUID is kept, and later calls with the same GUID
            ' change nothing.
            If Not _RelatedTableAdapters.ContainsKey(MethodGUID) Then
                _RelatedTableAdapters.Add(MethodGUID, TableAdapter)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Empties both tables and reads the files again, then points the existing views at the current
    ''' event. It has no Try block, so failures reach the caller.
    ''' </summary>
    Public Sub Reload()
        Dim taName_Sample As String = "" & _MethodRow.Method_GUID.ToString() & "_Sample"
        Dim taName_Attribute As String = "" & _MethodRow.Method_GUID.ToString() & "_Attribute"

        ' Clear keeps the columns and the handlers, so rows read from the files keep the same
        ' typed layout.
        _SampleAttributeTable.Clear()
        _MethodAttributeTable.Clear()

        ' The folder is worked out again from the current first registration unit row, so a change
        ' of unit reads from a different folder.
        _RegistrationUnit_GUID = CType(_DataSet.RegistrationUnit.Rows(0), PELTALINDataSet.RegistrationUnitRow).RegistrationUnit_GUID
        _OutputDir = "\My Documents\PELTALIN\" & _RegistrationUnit_GUID.ToString()
        Dim SampleAttributeFi As New IO.FileInfo(_OutputDir & "\" & _SampleAttributeTable.TableName)
        Dim MethodAttributeFi As New IO.FileInfo(_OutputDir & "\" & _MethodAttributeTable.TableName)
        ' When the sample file is absent, both tables stay empty, even if the attribute file
        ' exists.
        If SampleAttributeFi.Exists Then
            _SampleAttributeTable.ReadXml(_OutputDir & "\" & _SampleAttributeTable.TableName)
            If MethodAttributeFi.Exists Then
                _MethodAttributeTable.ReadXml(_OutputDir & "\" & _MethodAttributeTable.TableName)
            End If
        End If
        ' Setting RowFilter refreshes the existing view, so anything bound to it sees the reloaded
        ' rows.
        _SampleAttributeDataView.RowFilter = _
                                               GetFilterStringByGUIDs( _
                                               "SampleData_SampleEvent_GUID", _
                                               _SampleEventRow.SampleEvent_GUID)
        ' As in the constructor, the attribute view follows the first sample row of the event, or
        ' the empty GUID when there is none.
        If _SampleAttributeDataView.Count > 0 Then
            _MethodAttributeDataView.RowFilter = _
                                    GetFilterStringByGUIDs( _
                                        "AttributeData_SampleRow_GUID", _
                                        _SampleAttributeDataView(0).Row("SampleData_SampleRow_GUID"))
        Else
            _MethodAttributeDataView.RowFilter = _
                                       GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", Guid.Empty)
        End If

    End Sub
End Class
