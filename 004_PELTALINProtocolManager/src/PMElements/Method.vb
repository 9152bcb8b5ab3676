' Provides the shared entry points for a method record's life: create, edit, duplicate, promote to
' production, delete, export, and open its references or properties. Most routines look the method
' up by GUID in the application's current protocol-manager dataset and check guards with message
' boxes (missing row, production flag, protocol links, name clash). They then either open a
' builder or dialog form, or change the row and call UpdateMethod to commit it. Creation,
' duplication and promotion end by showing a version builder, so a version entry follows the main
' change. Export copies the method and its related rows into a fresh PMDataSet and picks a
' production or development export helper from the production flag. Each public routine catches
' and logs exceptions, so a failing function returns its type's default, False or Guid.Empty.
Imports PELTALIN.ErrorModule

Namespace PMElements
''' <summary>
''' Declared MustInherit, yet every member here is Shared, so callers use the class name and never
''' need an instance.
''' </summary>
Public MustInherit Class Method

    Inherits AbstractElement


#Region " Public Shared Methods "

#Region "New"


    ''' <summary>
    ''' Creates a new Method
    ''' </summary>
    ''' <returns>Guid.Empty, if no Method created (ie user clicked cancel), Guid of the new Method otherwise</returns>
    Public Shared Function NewMethod() As System.Guid

        ' The builder is created before the Try so that the Finally below can dispose it on every
        ' path out of the block.
        Dim MB As New PELTALIN.ProtocolManager.PMForms.Method.Method_Builder
        Try
            ' Only OK and Cancel are handled. Any other result, or a logged exception, leaves the
            ' function without a Return and so yields the default Guid, which is Guid.Empty.
            Select Case MB.ShowDialog

                Case DialogResult.OK
                    ' After the builder is confirmed, a version builder is shown for the new
                    ' method's GUID; Guid.Empty goes where DuplicateMethod passes the source
                    ' method's GUID. Its dialog result is ignored, so cancelling it still returns
                    ' the new GUID.
                    Using VB As New PELTALIN.ProtocolManager.PMForms.Version_Builder(MB.Method_GUID, Guid.Empty, PELTALIN.ProtocolManager.PMForms.Version_Builder.VersionTypeEnum.Method)
                        VB.ShowDialog()
                    End Using
                    Return MB.Method_GUID

                Case DialogResult.Cancel
                    Return Guid.Empty

            End Select
        Catch ex As Exception
            ' A logged failure falls through to the end of the function, giving the caller
            ' Guid.Empty.
            ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
        Finally
            MB.Dispose()
        End Try

    End Function

#End Region

#Region " Edit "

    ''' <summary> Edits an existing Method </summary>
    Public Shared Function EditMethod(ByVal Method_GUID As Guid) As Boolean

        Try

            ' FindByMethod_GUID searches the in-memory typed table by its key and yields Nothing
            ' when no row matches, which the next check handles.
            Dim Method As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)

            If Method Is Nothing Then
                MessageBox.Show("The Method requested to be edited does not exist in the database.", "Invalid Method", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' Production methods are locked: the builder is never opened for them and False is
            ' returned, which callers can read as nothing changed.
            If Method.Method_Production Then

                MessageBox.Show("The Method '" & Method.Method_Name & "' that you have selected to edit is production." & Environment.NewLine & _
                    "Editing and deleting production methods is prohibited.", "Production Method Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Return False

            End If

            ' Passing the GUID makes the builder work on the existing method; Using disposes the
            ' form even when a Return inside the block is taken.
            Using MB As New PELTALIN.ProtocolManager.PMForms.Method.Method_Builder(Method_GUID)

            ' OK returns True. Cancel, any other result or a logged exception returns False, the
            ' last two because the function ends without a Return.
            Select Case MB.ShowDialog

                Case DialogResult.OK
                    Return True

                Case DialogResult.Cancel
                    Return False

            End Select
            End Using

        Catch ex As Exception

            ExceptionHandling.LogExceptionFromFormLaunch(ex, False)

        End Try

    End Function

#End Region

#Region " Duplicate Method "

    Public Shared Function DuplicateMethod(ByVal Method_GUID As Guid) As Guid

        Try
            ' Same lookup as in EditMethod; an unknown GUID shows the message and returns
            ' Guid.Empty before any dialog opens.
            Dim ExistingMethod As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)

            If ExistingMethod Is Nothing Then
                MessageBox.Show("The Method requested to be edited does not exist in the database.", "Invalid Method", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return Guid.Empty
            End If

            ' The name dialog is seeded with a free suggestion from NewName, for example 'Soil2'
            ' for a method named 'Soil'.
            Using NNDlg As New PELTALIN.DataAccessModule.WinForms.NewNameDialog("New Method Name", "Method Name", NewName(ExistingMethod.Method_Name), False)

            If NNDlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The user can type any name, so it is checked against every live row. Deleted
                ' rows are skipped because reading a deleted row's current values throws. A clash
                ' shows a message and returns Guid.Empty before anything is copied.
                For Each MDR As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodRow In My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Rows
                    If MDR.RowState <> DataRowState.Deleted AndAlso MDR.Method_Name = NNDlg.NewName Then
                        MsgBox("The method " & NNDlg.NewName & " already exists.  You must select a different method name.", MsgBoxStyle.Information, "Duplicate Method")
                        Return Guid.Empty
                    End If
                Next
                ' Duplicate_Helpers builds the copy under the confirmed name and returns its GUID.
                ' The version builder that follows gets both the new GUID and the source GUID.
                Dim NewMethod_GUID As Guid = PELTALIN.ProtocolManager.PMUtils.Duplicate_Helpers.DuplicateMethod(Method_GUID, NNDlg.NewName)
                'Generate a version message to post.
                Using VB As New PMForms.Version_Builder(NewMethod_GUID, Method_GUID, PMForms.Version_Builder.VersionTypeEnum.Method)
                VB.ShowDialog()
                End Using

                ' The new GUID is returned even if the version builder is cancelled.
                Return NewMethod_GUID
            End If
            End Using


            ' Reached when the name dialog is closed with anything other than OK.
            Return Guid.Empty

        Catch ex As Exception
            ExceptionHandling.LogExceptionFromFormLaunch(ex, False)

        End Try

    End Function

    ''' <summary>
    ''' Gets a new name for a duplicate method.
    ''' </summary>
    Private Shared Function NewName(ByVal Method_Name As String) As String

        ' The suggestion is built by appending a number to the existing name and probing the
        ' Method table until no row has that name.
        Try
            ' Numbering starts at 2. For 'Soil' the loop tries 'Soil2', then 'Soil3' if that
            ' exists, and so on; it only stops by returning a free name.
            Dim count As Integer = 2
            Dim view As New DataView
            view.Table = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method
            While True
                ' Single quotes are doubled so the RowFilter literal stays valid, e.g. Lab's Test
                ' becomes 'Lab''s Test2'. A DataView shows current rows by default, so a name held
                ' only by a deleted row counts as free.
                view.RowFilter = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_NameColumn.ColumnName & " = '" & Replace(Method_Name, "'", "''") & count & "'"
                If view.Count = 0 Then
                    Return Method_Name & count
                End If
                count += 1
            End While

        Catch ex As Exception
            ' After a logged exception the function ends without a Return, so the caller receives
            ' Nothing as the suggested name.
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Function

#End Region

#Region " Promote "

    Public Shared Function PromoteMethod(ByVal Method_GUID As Guid) As Boolean

        Try
            Dim Method As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)

            ' Unlike DeleteMethod, an unknown GUID is reported to the user before False is
            ' returned.
            If Method Is Nothing Then
                MessageBox.Show("The Method requested to be promoted does not exist in the database.", "Invalid Method", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If

            ' An already-production method is refused with the same lock message that editing
            ' uses.
            If Method.Method_Production Then
                MessageBox.Show("The Method '" & Method.Method_Name & "' that you have selected to promote is production." & Environment.NewLine & _
                    "Editing and deleting production methods is prohibited.", "Production Method Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False

            End If

            'if the method doesn't have any session attributes and only the visited attribute, don't allow the user to promote it to production.
            If Method.GetMethodAttributeRows.Length = 0 And Method.GetSampleAttributeRows.Length = 1 Then
                MessageBox.Show("You can not promote methods that do not have any method or sample attributes other than the visited attribute", "Production Method Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Function
            End If

            Dim result As DialogResult

            ' Button2 makes No the default button, so pressing Enter does not promote the method.
            result = MessageBox.Show("Promoting a method to production will remove the ability to edit the method." & Environment.NewLine & _
                    "Are you sure you would like to promote the method '" & Method.Method_Name & "' to production?", "Promote Method", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            ' The Yes branch is empty on purpose: execution leaves the Select and continues with
            ' the promotion below, while No returns False.
            Select Case result

                Case Windows.Forms.DialogResult.Yes

                Case Windows.Forms.DialogResult.No
                    Return False

            End Select

            ' The flag is set on the in-memory row before saving so that UpdateMethod commits it
            ' along with the row.
            Method.Method_Production = True

            ' UpdateMethod returns False when the save is not committed. The Else branch then
            ' resets the flag, so the row is left non-production in memory too.
            If My.Application.CurrentProtocolManagerDataInstance.UpdateMethod Then
                'prompt the user to provide version information and update the method version
                Try

                    ' The version builder has its own handler, so a failure here is only logged
                    ' and the promotion, already saved, still returns True.
                    Using VB As New PELTALIN.ProtocolManager.PMForms.Version_Builder(Method_GUID, Guid.Empty, PELTALIN.ProtocolManager.PMForms.Version_Builder.VersionTypeEnum.Method)
                    VB.ShowDialog()
                    End Using

                Catch ex As Exception
                    ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
                End Try
                Return True
            Else
                Method.Method_Production = False
                MessageBox.Show("The method has errors." & Environment.NewLine & _
                    "Save cannot be committed until all the errors on the method have been resolved.", "Method has Errors", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If



        Catch ex As Exception
            ' An exception anywhere above, including inside UpdateMethod, is logged and the
            ' function returns False.
            ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
        End Try

    End Function

#End Region

#Region " Delete "

    Public Shared Function DeleteMethod(ByVal Method_GUID As Guid) As Boolean

        Try
            ' Unlike EditMethod and PromoteMethod, a missing method returns False silently.
            Dim Method As PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)

            If Method Is Nothing Then Return False


            'check whether the method is referenced by protocols.
            Using ReferencedMethodView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method, Utilities.DataViewTools.GetFilterStringByGuid _
                        (My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method.MM_Method_GUIDColumn.ColumnName, Method.Method_GUID), _
                    "", _
                    DataViewRowState.CurrentRows)

                ' The view shows only current protocol-method link rows for this GUID. Any such
                ' link blocks deletion, whether or not the method is production.
                If ReferencedMethodView.Count > 0 Then
                    MessageBox.Show("The Method '" & Method.Method_Name & "' is referenced by Protocols." & Environment.NewLine & _
                    "Methods referenced by Protocols may not be deleted.", "Referenced Method Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If

            End Using


            ' Deleting a production method takes three Yes answers in a row, each with No as the
            ' default button. Any No returns False before the method is marked.
            If Method.Method_Production Then

                If MessageBox.Show("The Method '" & Method.Method_Name & "' that you have selected to delete is production." & Environment.NewLine & _
                    "Do you wish to continue?", "Production Method Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                    If MessageBox.Show("Are you sure you wish to delete this production Method???.", "Production Method Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                        If MessageBox.Show("Delete " & Method.Method_Name & "?", "Production Method Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then

                            ' The row is marked through AbstractElement.MethodMarkDeleted and then
                            ' committed. UpdateMethod's result becomes the return value, so True
                            ' means the save went through.
                            AbstractElement.MethodMarkDeleted(Method_GUID)

                            Return My.Application.CurrentProtocolManagerDataInstance.UpdateMethod

                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If

            Else
                ' A non-production method needs one confirmation, again with No as the default
                ' button.
                Select Case MessageBox.Show("Are you sure you would like to delete the Method '" & Method.Method_Name & "'?", "Delete Method", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

                    Case Windows.Forms.DialogResult.Yes


                        AbstractElement.MethodMarkDeleted(Method_GUID)

                        Return My.Application.CurrentProtocolManagerDataInstance.UpdateMethod

                    Case Windows.Forms.DialogResult.No
                        Return False
                End Select
            End If

        Catch ex As Exception
            ' Failures are logged and the function returns False.
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Function

#End Region

#Region "   Export  "

    ''' <summary>
    ''' call this function to export the method
    ''' </summary>
    Public Shared Function ExportMethod(ByVal Method_GUID As Guid) As Boolean

        Try

            ' For an unknown GUID the lookup yields Nothing, so reading Method_Production raises
            ' an exception that the handler logs, and the function returns False.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID).Method_Production Then

                ' Production methods go to ExportDatasetToFile and all others to
                ' ExportDevelopmentDatasetToFile. Both receive the same dataset built by
                ' GetExportMethodDataSet.
                PMUtils.Export_Helpers.ExportDatasetToFile(GetExportMethodDataSet(Method_GUID))

            Else

                PMUtils.Export_Helpers.ExportDevelopmentDatasetToFile(GetExportMethodDataSet(Method_GUID))

            End If

            ' True means only that the export helper returned without throwing.
            Return True


        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Function

    ''' <summary>
    ''' Call this function to get a new dataset containing the rows required to export this method.
    ''' </summary>
    Private Shared Function GetExportMethodDataSet(ByVal Method_GUID As Guid) As DataSet

        Try
            ' NewDS is a new, empty PMDataSet with the same typed schema, so each source table has
            ' a matching target table for ExportRows.
            Dim NewDS As New PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
            'add the schema version table data to the export
            Dim view As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.Schema_Version)
            ExportRows(view, NewDS.Schema_Version)

            'Add the Method Version Table Data
            view = New DataView( _
                           My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion, _
                            Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_Method_GUIDColumn.ToString, Method_GUID), _
                            "", _
                            DataViewRowState.CurrentRows)

            ' Only this method's version rows are copied; CurrentRows leaves out rows marked
            ' deleted.
            ExportRows(view, NewDS.MethodVersion)

            'add the Method Row
            view = New DataView( _
                           My.Application.CurrentProtocolManagerDataInstance.DataSet.Method, _
                            Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_GUIDColumn.ToString, Method_GUID), _
                            "", _
                            DataViewRowState.CurrentRows)

            ExportRows(view, NewDS.Method)

            'get the method references

            Dim ReferenceGuids As New List(Of Guid)

            ' The link rows are read first because their reference GUIDs select the rows to copy
            ' from the book, journal and website tables. Each GUID is tried in all three tables.
            view = New DataView( _
                           My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference, _
                            Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Method_GUIDColumn.ToString, Method_GUID), _
                            "", _
                            DataViewRowState.CurrentRows)
            For Each DRV As DataRowView In view
                ReferenceGuids.Add(CType(DRV.Row, PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MM_Method_ReferenceRow).MM_Reference_GUID)
            Next

            ExportRows( _
                            New DataView( _
                                    My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book, _
                                    Utilities.DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.Book_GUIDColumn.ToString, ReferenceGuids, False), _
                                    "", _
                                    DataViewRowState.CurrentRows), _
                            NewDS.Reference_Book)


            ExportRows( _
                            New DataView( _
                                    My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal, _
                                    Utilities.DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.Journal_GUIDColumn.ToString, ReferenceGuids, False), _
                                    "", _
                                    DataViewRowState.CurrentRows), _
                            NewDS.Reference_Journal)

            ExportRows( _
                            New DataView( _
                                    My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite, _
                                    Utilities.DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.WebSite_GUIDColumn.ToString, ReferenceGuids, False), _
                                    "", _
                                    DataViewRowState.CurrentRows), _
                            NewDS.Reference_WebSite)

            ' view still holds the MM_Method_Reference links filtered above, because the three
            ' reference views were built inline. The link rows are therefore copied after the
            ' references they point to.
            ExportRows(view, NewDS.MM_Method_Reference)

            ' The list is emptied so it can collect organization GUIDs next.
            ReferenceGuids.Clear()
            'add the orgs
            view = New DataView( _
                           My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method, _
                            Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method.MM_Method_GUIDColumn.ToString, Method_GUID), _
                            "", _
                            DataViewRowState.CurrentRows)

            For Each DRV As DataRowView In view
                ' Each organization linked to this method adds one GUID to the list.
                ReferenceGuids.Add(CType(DRV.Row, PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MM_Organization_MethodRow).MM_Organization_GUID)
            Next

            view = New DataView( _
                       My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization, _
                        Utilities.DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.Organization_GUIDColumn.ToString, ReferenceGuids, False), _
                        "", _
                        DataViewRowState.CurrentRows)

            ' view now holds the linked Organization rows; the next loop walks it again to read
            ' each organization's group GUID.
            ExportRows(view, NewDS.Organization)

            'add the org groups

            For Each DRV As DataRowView In view
                ' The list is not cleared before this loop. The group filter below is therefore
                ' built from the organization GUIDs plus their group GUIDs.
                ReferenceGuids.Add(CType(DRV.Row, PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.OrganizationRow).Organization_OrganizationGroup_GUID)
            Next

            ExportRows( _
                           New DataView( _
                                My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup, _
                                Utilities.DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.OrganizationGroup_GUIDColumn.ToString, ReferenceGuids, False), _
                                "", _
                                DataViewRowState.CurrentRows), _
                           NewDS.OrganizationGroup)

            ' add the org to method relation
            ExportRows( _
                             New DataView( _
                                     My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method, _
                                     Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method.MM_Method_GUIDColumn.ToString, Method_GUID), _
                                     "", _
                                     DataViewRowState.CurrentRows), _
                             NewDS.MM_Organization_Method)

            ' The list is emptied before it collects sample attribute GUIDs.
            ReferenceGuids.Clear()

            'Add the sample attributes
            view = New DataView( _
                               My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute, _
                                Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Method_GUIDColumn.ToString, Method_GUID), _
                                "", _
                               DataViewRowState.CurrentRows)

            For Each DRV As DataRowView In view
                ' Attribute GUIDs are gathered before copying so that the dropdown code rows
                ' belonging to these sample attributes can be selected.
                ReferenceGuids.Add(CType(DRV.Row, PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.SampleAttributeRow).SampleAtt_GUID)
            Next

            ExportRows(view, NewDS.SampleAttribute)

            'add the sample att dropdown code
            ExportRows( _
                        New DataView( _
                        My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, _
                         Utilities.DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn.ToString, ReferenceGuids, False), _
                         "", _
                        DataViewRowState.CurrentRows), _
                    NewDS.SampleAttributeCode)

            ReferenceGuids.Clear()

            'add the method attributes
            view = New DataView( _
                               My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, _
                                Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Method_GUIDColumn.ToString, Method_GUID), _
                                "", _
                               DataViewRowState.CurrentRows)

            For Each DRV As DataRowView In view
                ' The same pattern as for sample attributes: method attribute GUIDs select the
                ' matching MethodAttributeCode rows.
                ReferenceGuids.Add(CType(DRV.Row, PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet.MethodAttributeRow).MethodAtt_GUID)
            Next

            ExportRows(view, NewDS.MethodAttribute)

            'add the method att dropdown code
            ExportRows( _
                        New DataView( _
                        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, _
                         Utilities.DataViewTools.GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn.ToString, ReferenceGuids, False), _
                         "", _
                        DataViewRowState.CurrentRows), _
                    NewDS.MethodAttributeCode)

            ' Tables with no matching rows stay empty in the returned dataset.
            Return NewDS


        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
        ' Reached only after a logged exception; ExportMethod then passes Nothing to the export
        ' helper.
        Return Nothing

    End Function

    ''' <summary>
    ''' Copies each row visible in myDataView into DataTable. RowDuplication.CloneRow builds a row
    ''' for the target table from the source row, and Rows.Add attaches it.
    ''' </summary>
    Private Shared Sub ExportRows(ByVal myDataView As DataView, ByVal DataTable As DataTable)

        Try
            Dim RD As New Utilities.DataRowTools.RowDuplication(Of DataRow)
            For Each DRV As DataRowView In myDataView
                ' The handler wraps the whole loop, so an exception stops it. Rows after the
                ' failing one are not copied, and the caller still goes on to the next table.
                DataTable.Rows.Add(RD.CloneRow(DRV.Row, DataTable))
            Next


        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Sub

#End Region

#Region " References and Properties "

    ''' <summary>
    ''' Opens the reference selector for the method as a modal dialog. OK returns True; Cancel, any
    ''' other result or a logged exception returns False.
    ''' </summary>
    Public Shared Function SelectMethodReferences(ByVal Method_GUID As Guid) As Boolean

        Try
            Using RSL As New PELTALIN.ProtocolManager.PMForms.Reference.Reference_Selector(Method_GUID)
            Select Case RSL.ShowDialog

                Case DialogResult.OK
                    Return True

                Case DialogResult.Cancel
                    Return False

            End Select
            End Using


        Catch ex As Exception
            ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
        End Try

    End Function


    ''' <summary>
    ''' Show opens the properties form without waiting and returns at once, so the form is not
    ''' disposed here and stays open after this call.
    ''' </summary>
    Public Shared Sub ShowMethodProperties(ByVal Method_GUID As Guid)

        Try
            ' The inner handler catches any failure from building or showing the form and logs it
            ' the same way the outer handler would.
            Try

                Dim MP As New PMForms.Method.Method_Properties(Method_GUID)
                MP.Show()

            Catch ex As Exception
                ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
            End Try


        Catch ex As Exception
            ExceptionHandling.LogExceptionFromFormLaunch(ex, False)
        End Try

    End Sub

#End Region


#End Region

End Class
End Namespace
