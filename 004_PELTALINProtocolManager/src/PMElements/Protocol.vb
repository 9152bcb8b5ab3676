' Shared entry points for the Protocol screens: creating, editing, duplicating, promoting,
' deleting and showing properties of Protocol rows in the dataset held by
' My.Application.CurrentProtocolManagerDataInstance. Guard checks on the row come first (it must
' exist, and for edit, promote and delete it must not be production), then a confirmation or
' builder dialog, then a save through UpdateProtocol where the method changes the data itself.
' Creating, duplicating and promoting each end by opening a Version_Builder for the resulting
' Protocol. NewName supplies the suggested name for a duplicate. Exceptions go to the ER logging
' calls, after which a function falls through to its default return value.
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ProtocolManager.PMForms.Protocol
Imports PELTALIN.ProtocolManager.PMForms.Version_Builder
Imports PELTALIN.ProtocolManager.PMUtils
Imports PELTALIN.Utilities.DataViewTools
Imports PELTALIN.Utilities.RelationshipTools
Imports ER = PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.DataAccessModule.WinForms


Namespace PMElements
    Public MustInherit Class Protocol

        Inherits AbstractElement

#Region " Public Shared Methods "

			''' <summary>
			''' Creates a new Protocol.
			''' </summary>
			''' <returns>The GUID of the newly created Protocol.</returns>
			''' <remarks></remarks>
        Public Shared Function NewProtocol() As System.Guid
            ' Created outside the Try so the Finally can dispose it; Protocol_GUID is still read
            ' from it inside the OK branch, before that happens.
            Dim x As Protocol_Builder = New Protocol_Builder
            Try
                Select Case x.ShowDialog
                    Case DialogResult.OK
                        ' Once the Protocol is built, a Version_Builder opens for it with
                        ' Guid.Empty as the second argument. Its dialog result is ignored, so the
                        ' new GUID is returned whether that form is confirmed or cancelled.
                        Using v As PMForms.Version_Builder = New PMForms.Version_Builder(x.Protocol_GUID, Guid.Empty, VersionTypeEnum.Protocol)
                        v.ShowDialog()
                        End Using
                        Return x.Protocol_GUID
                    Case DialogResult.Cancel
                        Return Guid.Empty
                End Select
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            Finally
                x.Dispose()
            End Try
        End Function

			''' <summary>
			''' Edits a existing Protocol.
			''' </summary>
			''' <param name="Protocol_GUID">The Protocol to be edited.</param>
			''' <returns>True if OK is pressed, False if the form is canceled.</returns>
			''' <remarks></remarks>
        Public Shared Function EditProtocol(ByVal Protocol_GUID As System.Guid) As Boolean
            Try
                ' A missing row and a production row both stop the method before the builder
                ' opens, each with its own message and a False result.
                Dim pRow As PMDataSet.ProtocolRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
                If pRow Is Nothing Then
                    MessageBox.Show("The Protocol requested to be edited does not exist in the database.", "Invalid Protocol", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                ElseIf pRow.Protocol_Production Then
                    MessageBox.Show("The Protocol '" & pRow.Protocol_Name & "' that you have selected to edit is production." & Environment.NewLine & _
                                    "Editing and deleting production protocol is prohibited.", "Production Protocol Edit", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
            End If
                Using theForm As New Protocol_Builder(Protocol_GUID)
        Select Case theForm.ShowDialog()
            Case DialogResult.OK
                Return True
                    Case DialogResult.Cancel
                        Return False
                End Select
                End Using
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

			''' <summary>
			''' Edit the Methods (MM_Protocol_Method) of a Protocol.
			''' </summary>
			''' <param name="Element_GUID">The GUID of the Protocol to edit its Methods.</param>
			''' <returns>True if Ok is pressed; false if Cancel is pressed.</returns>
			''' <remarks></remarks>
        Public Shared Function EditMethodsInProtocol(ByVal Element_GUID As System.Guid) As Boolean
            Try
                ' Element_GUID is the Protocol whose MM_Protocol_Method links the selector edits;
                ' only the button that closed the selector is reported back.
                Using theForm As New Protocol_MethodSelector(Element_GUID)
        Select Case theForm.ShowDialog()
                    Case DialogResult.OK
                        Return True
                    Case DialogResult.Cancel
                        Return False
                End Select
                End Using
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

			''' <summary>
			''' Duplicates a Protocol.
			''' </summary>
			''' <param name="Protocol_GUID">The Protocol to be duplicated.</param>
			''' <returns>The GUID of the newly created Protocol.</returns>
			''' <remarks></remarks>
        Public Shared Function DuplicateProtocol(ByVal Protocol_GUID As System.Guid) As System.Guid
            Try
                ' The source row must exist because its name seeds the suggested name; a missing
                ' row returns Guid.Empty after the message.
                Dim pRow As PMDataSet.ProtocolRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
                If pRow Is Nothing Then
                    MessageBox.Show("The Protocol requested to be edited does not exist in the database.", "Invalid Protocol", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return Guid.Empty
                End If

                ' NewName proposes the current name with the first free number appended, for
                ' example "Assay" becomes "Assay2"; the user may overwrite it.
                Using theForm As New NewNameDialog("New Protocol Name", "Protocol Name", NewName(pRow.Protocol_Name), False)
                If theForm.ShowDialog() = DialogResult.OK Then

                    ' The entered name is compared with every Protocol row not marked Deleted, and
                    ' any exact match aborts with Guid.Empty. This check is needed because the
                    ' user's text may differ from the suggestion NewName already checked.
                    For Each pRowCheck As DataAccessModule.ProtocolManagerDataAccess.PMDataSet.ProtocolRow In My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Rows
                        If pRowCheck.RowState <> DataRowState.Deleted AndAlso pRowCheck.Protocol_Name = theForm.NewName Then
                            MsgBox("The protocol " & theForm.NewName & " already exists.  You must select a different method name.", MsgBoxStyle.Information, "Duplicate Method")
                            Return Guid.Empty
                        End If
                    Next
                ' Duplicate_Helpers.DuplicateProtocol makes the copy under the new name. The
                ' Version_Builder then gets both the new GUID and the source GUID, whereas
                ' NewProtocol passes Guid.Empty as the second argument.
                Dim theGuid As Guid = Duplicate_Helpers.DuplicateProtocol(Protocol_GUID, theForm.NewName)
                Using theVer As New PMForms.Version_Builder(theGuid, Protocol_GUID, VersionTypeEnum.Protocol)
                theVer.ShowDialog()
                End Using
                Return theGuid
            End If
            End Using
            ' Reached when the name dialog is closed with anything other than OK.
            Return Guid.Empty
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

			''' <summary>
			''' DOES a dataview lookup to see if Protocol_Name can be used as a new protocol name.
			''' </summary>
			''' <param name="Protocol_Name"> is a string and checked if is 2 is concanated with to the end of a string
			''' The concanated string is then checked against existing names to determine a unique name</param>
			''' <returns> unique Protocol_Name with value Protocol_Name +"2" or so forth</returns>
			''' <remarks></remarks>
        Private Shared Function NewName(ByVal Protocol_Name As String) As String
            Try
                ' Numbering starts at 2 and rises by one for each name already taken: if "Assay2"
                ' and "Assay3" exist, the filter finds a row for each, and "Assay4" is returned.
                Dim thisCounter As Int32 = 2
                Dim theDV As New DataView
                theDV.Table = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol
                Do
                    ' Single quotes are doubled only inside the filter expression, so a name such
                    ' as Lab's Assay forms a valid literal; the returned name keeps the original
                    ' text. The view uses the default current-row state, so rows marked deleted do
                    ' not block a name.
                    theDV.RowFilter = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.Protocol_NameColumn.ColumnName & " = '" & Replace(Protocol_Name, "'", "''") & thisCounter & "'"
                    If theDV.Count = 0 Then
                        Return Protocol_Name & thisCounter
                    Else
                        thisCounter += 1
                    End If
                Loop
            Catch ex As Exception
            Call ER.LogExceptionInFunction(ex, False)
            End Try
        End Function

			''' <summary>
			''' Promotes a Protocol and all of its children.
			''' </summary>
			''' <param name="Protocol_GUID">The Protocol to be promoted.</param>
			''' <returns>True if successful.</returns>
			''' <remarks></remarks>
        Public Shared Function PromoteProtocol(ByVal Protocol_GUID As System.Guid) As Boolean
            Try
                Dim pRow As PMDataSet.ProtocolRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
            If pRow Is Nothing Then
                    MessageBox.Show("The Protocol requested to be promoted does not exist in the database.", "Invalid Protocol", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False
                End If

                ' A Protocol that is already production is rejected outright, with the same
                ' wording used by edit and delete.
                If pRow.Protocol_Production Then
                    MessageBox.Show("The Protocol '" & pRow.Protocol_Name & "' that you have selected to promote is production." & Environment.NewLine & _
                                    "Editing and deleting production Protocols is prohibited.", "Promote Protocol", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If

                ' Gathers the GUIDs of the Methods linked through MM_Protocol_Method. An empty
                ' list stops promotion, so a production Protocol always has at least one Method.
                Dim s As List(Of Guid) = GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method, My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method.MM_Protocol_GUIDColumn.ColumnName, pRow.Protocol_GUID, My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method.MM_Method_GUIDColumn.ColumnName)
                If s.Count = 0 Then
                    MessageBox.Show("The Protocol '" & pRow.Protocol_Name & "' that you have selected to promote does not contain any methods." & Environment.NewLine & _
                                    "Promotion of protocols containing no methods is prohibited.", "Protomote Protocol", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If

                ' Matches any of the linked Method GUIDs whose Method_Production is False. A
                ' single match blocks promotion, so every linked Method must already be
                ' production.
                Using x As DataView = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.Method, _
                                                   "(" & GetFilterStringByGuids(My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_GUIDColumn.ColumnName, s, False) & ") AND (" & My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.Method_ProductionColumn.ColumnName & " = False)", _
                                                   "", DataViewRowState.CurrentRows)
                    If x.Count > 0 Then
                        MessageBox.Show("The Protocol '" & pRow.Protocol_Name & "' that you have selected to promote contains development methods." & Environment.NewLine & _
                                        "Promotion of protocols with development methods is prohibited.", "Protomote Protocol", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Return False
                    End If
                End Using

                ' No is the default button, so the step that removes editing needs an explicit
                ' Yes.
                Dim theResponse As DialogResult = MessageBox.Show("Promoting a protocol to production will remove the ability to edit the protocol." & Environment.NewLine & _
                                "Are you sure you would like to promote the protocol '" & pRow.Protocol_Name & "' to production?", "Promote Protocol", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                If theResponse = DialogResult.No Then
                    Return False
                End If

                ' The flag is set on the in-memory row before UpdateProtocol is called.
                pRow.Protocol_Production = True

                If My.Application.CurrentProtocolManagerDataInstance.UpdateProtocol Then
                    ' The inner Try keeps a failure in the version form from changing the result:
                    ' the save has already succeeded at this point, so True is still returned.
                    Try
                        Using thePromotionForm As New PMForms.Version_Builder(Protocol_GUID, Guid.Empty, VersionTypeEnum.Protocol)
                        thePromotionForm.ShowDialog()
                        End Using
                    Catch ex As Exception
                        Call ER.LogExceptionFromFormLaunch(ex, False)
                    End Try
                    Return True

            Else
                    ' On a failed save the flag is reset to False, so the in-memory row again
                    ' matches its state before promotion.
                    pRow.Protocol_Production = False
                    MessageBox.Show("The Protocol has errors." & Environment.NewLine & Environment.NewLine & _
                                    "Save cannot be committed until all the errors on the Protocol have been resolved.", "Protocol has Errors", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If

            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Function

			''' <summary>
			''' Removes a Protocol from the Protocol table. Will only allow deletion if Protocol is not production.
			''' and has no Methods in MM_Protocol_Method associated with it.
			''' </summary>
			''' <param name="Protocol_GUID">The Protocol to be deleted.</param>
			''' <returns>True if delete action was successful.</returns>
			''' <remarks></remarks>
        Public Shared Function DeleteProtocol(ByVal Protocol_GUID As System.Guid) As Boolean
            Try
                Dim x As PMDataSet.ProtocolRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
            If x Is Nothing Then
                    Return False
            End If

                ' Counts the current MM_Protocol_Method rows that reference this Protocol. Any
                ' such link blocks deletion, so the Methods must be removed from the Protocol
                ' first.
                Dim y As DataView = New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method, _
                                                 GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method.MM_Protocol_GUIDColumn.ColumnName, _
                                                                       Protocol_GUID), "", DataViewRowState.CurrentRows)

                If y.Count > 0 Then
                    MessageBox.Show("The Protocol '" & x.Protocol_Name & "' that you have selected to delete has (" & y.Count.ToString & ") Methods associated with it." & Environment.NewLine & _
                                    "Editing and deleting protocols with assigned methods is prohibited.", "Production Protocol Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If

                ' Checked after the link count, so a production Protocol that also has Methods
                ' shows the Methods message instead.
                If x.Protocol_Production Then
                    MessageBox.Show("The Protocol '" & x.Protocol_Name & "' that you have selected to delete is production." & Environment.NewLine & _
                                    "Editing and deleting production protocol is prohibited.", "Production Protocol Delete", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If

                ' No is the default button. On Yes, the row is marked through ProtocolMarkDeleted
                ' and the UpdateProtocol result is returned, so a failed save comes back as False.
                Select Case MessageBox.Show("Are you sure you would like to delete the Protocol '" & x.Protocol_Name & "'?", "Delete Protocol", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                    Case DialogResult.Yes
                        ProtocolMarkDeleted(Protocol_GUID)
                return My.Application.CurrentProtocolManagerDataInstance.UpdateProtocol()
                    Case DialogResult.No
                        Return False
                End Select
            Catch ex As Exception
                Call ER.LogExceptionInFunction(ex, False)
            End Try
        End Function

			''' <summary>
			''' Shows the properties form for the given Protocol
			''' </summary>
			''' <param name="Element_GUID">The Protocol.</param>
			''' <remarks></remarks>
        Public Shared Sub ShowProtocolProperties(ByVal Element_GUID As System.Guid)
            Try
                ' Shown modeless and not disposed here; the method returns while the form stays
                ' open.
                Dim thePropForm As New Protocol_Properties(Element_GUID)
                thePropForm.Show()
            Catch ex As Exception
                Call ER.LogExceptionFromFormLaunch(ex, False)
            End Try
        End Sub

#End Region
    End Class
End Namespace
