Option Explicit On 


Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess.PMDataSet
Imports PELTALIN.ErrorModule
Imports PELTALIN.Utilities

Namespace PMElements
    ''' <summary>
    ''' Shared helpers that mark rows of the current PMDataSet as deleted, cascading from a parent
    ''' row to its dependent rows. Rows are only flagged through DataRow.Delete, so nothing here
    ''' writes to the database. Each helper logs and swallows its own exceptions. A failure deep in
    ''' a cascade therefore does not stop the caller, and rows marked before the failure stay
    ''' marked.
    ''' </summary>
    Public MustInherit Class AbstractElement


#Region "Protected Shared Methods"

        ''' <summary>
        ''' Sets the row of the LU_ContactTable with the specified GUID to a deleted state
        ''' </summary>
        ''' <remarks>
        ''' Change in Database layer to automatically create a LU_Contact entry for each 
        ''' new element of type Project, Program, Protocol.  Change Primary Key to same name 
        ''' as parent tables to simplify code.  Changed FK relationships and XML Schema.
        ''' </remarks>
        Protected Shared Sub LU_ContactMarkDeleted(ByVal LU_Contact_GUID As System.Guid)
            Try
                Dim Contact_Row As PMDataSet.LU_ContactRow
                Contact_Row = My.Application.CurrentProtocolManagerDataInstance.DataSet.LU_Contact.FindByLU_Contact_GUID(LU_Contact_GUID)
                ' An unknown GUID is a no-op, and the caller gets no signal of it.
                If Contact_Row Is Nothing Then Exit Sub
                Contact_Row.Delete()
            Catch ex As Exception
                ' Logged without rethrowing, so a surrounding cascade carries on.
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets all MM_Project_Protocol rows with the given GUID to a deleted state
        ''' </summary>
        ''' <param name="ProjectOrProtocol_GUID">A project or protocal GUID to be removed from MM_Project_Protocol</param>
        ''' <remarks>Marks FK rows for project as deleted.</remarks>
        Protected Shared Sub MM_Project_ProtocolMarkDeleted(ByVal ProjectOrProtocol_GUID As System.Guid)
            Dim MM_Project_ProtocolView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Project_Protocol) 'filtered view of MM_Project_Protocol table
            Dim sb As New Text.StringBuilder 'stringbuilder for creating filter expressions

            Try
                'Create the filter
                sb.Append("(")
                ' The one GUID is tested against both columns, so a project GUID or a protocol
                ' GUID clears its links. A GUID found in neither column leaves the view empty and
                ' nothing is deleted.
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Project_GUID", ProjectOrProtocol_GUID)) 'Project OR
                sb.Append(") OR (")
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Protocol_GUID", ProjectOrProtocol_GUID)) 'Protocol
                sb.Append(")")
                MM_Project_ProtocolView.RowFilter = sb.ToString

                'Delete those rows
                Dim index As Integer = MM_Project_ProtocolView.Count
                ' Walks the view from the last match down to zero. Deleting a row drops it from a
                ' view that shows current rows, and the rows after it shift down. Counting
                ' backwards keeps the indices still to visit valid. Example with 3 matches:
                ' indices 2, 1 and 0 are deleted in turn. Counting up would delete 0, then use
                ' index 1, which now holds the third row, so the second row would be skipped. With
                ' no matches Count is 0 and the body never runs.
                Do Until index <= 0
                    index -= 1
                    MM_Project_ProtocolView.Item(index).Row.Delete()
                Loop
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try

        End Sub

        ''' <summary>
        ''' Sets all MM_Protocol_Method rows with the given GUID to a deleted state
        ''' </summary>
        ''' <param name="ProtocolOrMethod_GUID">A protocol or method GUID to be removed from MM_Protocol_Method</param>
        ''' <remarks>Marks FK rows for protocol as deleted.</remarks>
        Protected Shared Sub MM_Protocol_MethodMarkDeleted(ByVal ProtocolOrMethod_GUID As System.Guid)
            Dim MM_Protocol_MethodView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Protocol_Method) 'filtered view of MM_Protocol_Method table
            Dim sb As New Text.StringBuilder 'stringbuilder for creating filter expressions

            Try
                'Create the filter
                sb.Append("(")
                ' Either a protocol GUID or a method GUID clears its links, as in
                ' MM_Project_ProtocolMarkDeleted.
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Protocol_GUID", ProtocolOrMethod_GUID)) 'Protocol OR
                sb.Append(") OR (")
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Method_GUID", ProtocolOrMethod_GUID)) 'Method
                sb.Append(")")
                MM_Protocol_MethodView.RowFilter = sb.ToString

                'Delete those rows
                Dim index As Integer = MM_Protocol_MethodView.Count
                ' Same backward walk as in MM_Project_ProtocolMarkDeleted.
                Do Until index <= 0
                    index -= 1
                    MM_Protocol_MethodView.Item(index).Row.Delete()
                Loop
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try

        End Sub

        ''' <summary>
        ''' Sets all MM_Organization_Method rows with the given GUID to a deleted state
        ''' </summary>
        ''' <param name="OrganizationOrMethod_GUID">An organization or method GUID to be removed from MM_Organization_Method</param>
        ''' <remarks>Marks FK rows for organization as deleted.</remarks>
        Protected Shared Sub MM_Organization_MethodMarkDeleted(ByVal OrganizationOrMethod_GUID As System.Guid)
            Dim MM_Organization_MethodView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Organization_Method) 'filtered view of MM_Organization_Method table
            Dim sb As New Text.StringBuilder 'stringbuilder for creating filter expressions

            Try
                'Create the filter
                sb.Append("(")
                ' Either an organization GUID or a method GUID clears its links.
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Organization_GUID", OrganizationOrMethod_GUID)) 'Organization OR
                sb.Append(") OR (")
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Method_GUID", OrganizationOrMethod_GUID)) 'Method
                sb.Append(")")
                MM_Organization_MethodView.RowFilter = sb.ToString

                'Delete those rows
                Dim index As Integer = MM_Organization_MethodView.Count
                ' Same backward walk as in MM_Project_ProtocolMarkDeleted.
                Do Until index <= 0
                    index -= 1
                    MM_Organization_MethodView.Item(index).Row.Delete()
                Loop
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try

        End Sub

        ''' <summary>
        ''' Sets all MM_Method_Reference rows with the given GUID to a deleted state
        ''' </summary>
        ''' <param name="MethodOrReference_GUID">A method or reference GUID to be removed from MM_Method_Reference</param>
        ''' <remarks>Marks FK rows for method as deleted.</remarks>
        Protected Shared Sub MM_Method_ReferenceMarkDeleted(ByVal MethodOrReference_GUID As System.Guid)
            Dim MM_Method_ReferenceView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference) 'filtered view of MM_Method_Reference table
            Dim sb As New Text.StringBuilder 'stringbuilder for creating filter expressions

            Try
                'Create the filter
                sb.Append("(")
                ' Either a method GUID or a reference GUID clears its links.
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Method_GUID", MethodOrReference_GUID)) 'Method OR
                sb.Append(") OR (")
                sb.Append(DataViewTools.GetFilterStringByGuid("MM_Reference_GUID", MethodOrReference_GUID)) 'Reference
                sb.Append(")")
                MM_Method_ReferenceView.RowFilter = sb.ToString

                'Delete those rows
                Dim index As Integer = MM_Method_ReferenceView.Count
                ' Same backward walk as in MM_Project_ProtocolMarkDeleted.
                Do Until index <= 0
                    index -= 1
                    MM_Method_ReferenceView.Item(index).Row.Delete()
                Loop
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try

        End Sub

        ''' <summary>
        ''' Marks the project, its contact and its MM_Project_Protocol links. Linked protocols are
        ''' left in place.
        ''' </summary>
        Protected Shared Sub ProjectMarkDeleted(ByVal Project_GUID As Guid)
            Dim oRow As ProjectRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.FindByProject_GUID(Project_GUID)
                If oRow Is Nothing Then Exit Sub
                ' The contact GUID must be read before oRow.Delete(), because a deleted row's
                ' fields can no longer be read. A null contact column skips the contact step.
                If Not oRow.IsProject_Contact_GUIDNull Then LU_ContactMarkDeleted(oRow.Project_Contact_GUID)
                MM_Project_ProtocolMarkDeleted(Project_GUID)
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Marks the program, its contact and every project whose Project_Program_GUID matches.
        ''' Each project also removes its contact and MM_Project_Protocol rows. The protocols
        ''' themselves are not deleted.
        ''' </summary>
        Protected Shared Sub ProgramMarkDeleted(ByVal Program_GUID As Guid)
            Dim oRow As ProgramRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.FindByProgram_GUID(Program_GUID)
                If oRow Is Nothing Then Exit Sub
                If Not oRow.IsProgram_Contact_GUIDNull Then LU_ContactMarkDeleted(oRow.Program_Contact_GUID)

                '==========================================================================
                'Project
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.Project, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.Project_Program_GUIDColumn.ColumnName, _
                                                                        Program_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.Project.Project_GUIDColumn.ColumnName)
                    'Sets row status to deleted in MM_Project_Protocol and Project tables
                    ProjectMarkDeleted(g)
                Next

                ' The parent row is marked last. Because nested helpers catch their own
                ' exceptions, this line is still reached when a project was only partly marked.
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets all rows pertaining to the given Protocol GUID to a deleted state
        ''' </summary>
        ''' <param name="Protocol_GUID">Protocol GUID to be removed</param>
        ''' <remarks>Cascade mark for deletion down from protocol to dependent tables.</remarks>
        Protected Shared Sub ProtocolMarkDeleted(ByVal Protocol_GUID As Guid)
            Dim oRow As ProtocolRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(Protocol_GUID)
                If oRow Is Nothing Then Exit Sub
                ' Read before the protocol row is deleted, for the same reason as in
                ' ProjectMarkDeleted.
                If Not oRow.IsProtocol_Contact_GUIDNull Then LU_ContactMarkDeleted(oRow.Protocol_Contact_GUID)

                '==========================================================================
                'MM_Project_Protocol 
                MM_Project_ProtocolMarkDeleted(Protocol_GUID)

                '==========================================================================
                'MM_Protocol_Method
                MM_Protocol_MethodMarkDeleted(Protocol_GUID)

                '==========================================================================
                'ProtocolVersion
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Protocol_GUIDColumn.ColumnName, _
                                                                        Protocol_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_GUIDColumn.ColumnName)
                    'Sets row status to deleted in ProtocolVersion table
                    ProtocolVersionMarkDeleted(g)
                Next

                ' Reached after all dependent steps. Only an exception thrown in this method's own
                ' Try, such as from GetRelatedGUIDs, skips it.
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets all rows pertaining to the given Method GUID to a deleted state
        ''' </summary>
        ''' <param name="Method_GUID">Method GUID to be removed</param>
        ''' <remarks>Cascade mark for deletion from method to dependent tables.</remarks>
        Protected Shared Sub MethodMarkDeleted(ByVal Method_GUID As Guid)
            ' Methods have no contact column, so unlike the other cascades no LU_Contact row is
            ' removed. Protocols, organizations and references linked to the method keep their
            ' rows; only the link rows go.
            Dim oRow As MethodRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(Method_GUID)
                If oRow Is Nothing Then Exit Sub

                '==========================================================================
                'MM_Protocol_Method
                MM_Protocol_MethodMarkDeleted(Method_GUID)

                '==========================================================================
                'MM_Organization_Method
                MM_Organization_MethodMarkDeleted(Method_GUID)

                '==========================================================================
                'MM_Method_Reference
                MM_Method_ReferenceMarkDeleted(Method_GUID)

                '==========================================================================
                'SampleAttribute
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_Method_GUIDColumn.ColumnName, _
                                                                        Method_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_GUIDColumn.ColumnName)
                    ' Each sample attribute removes its codes before itself.
                    SampleAttributeMarkDeleted(g)
                Next

                '==========================================================================
                'MethodAttribute 
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_Method_GUIDColumn.ColumnName, _
                                                                        Method_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_GUIDColumn.ColumnName)
                    ' Each method attribute removes its codes before itself.
                    MethodAttributeMarkDeleted(g)
                Next

                '==========================================================================
                'MethodVersion 
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_Method_GUIDColumn.ColumnName, _
                                                                        Method_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_GUIDColumn.ColumnName)
                    MethodVersionMarkDeleted(g)
                Next

                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets all rows pertaining to the given SampleAttribute GUID to a deleted state
        ''' </summary>
        ''' <param name="SampleAttribute_GUID">SampleAttribute GUID to be removed</param>
        ''' <remarks>Cascade mark for deletion from SampleAttribute to dependent tables.</remarks>
        Protected Shared Sub SampleAttributeMarkDeleted(ByVal SampleAttribute_GUID As Guid)
            Dim oRow As SampleAttributeRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(SampleAttribute_GUID)
                If oRow Is Nothing Then Exit Sub

                '==========================================================================
                'SampleAttributeCode 
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_SampleAttribute_GUIDColumn.ColumnName, _
                                                                        SampleAttribute_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.SampleAttributeCode_GUIDColumn.ColumnName)
                    ' Codes are the deepest level and have no dependents of their own.
                    SampleAttributeCodeMarkDeleted(g)
                Next

                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the row of the SampleAttributeCodeTable with the specified GUID to a deleted state
        ''' </summary>
        ''' <remarks>Deepest level of SampleAttribute</remarks>
        Protected Shared Sub SampleAttributeCodeMarkDeleted(ByVal SampleAttributeCode_GUID As System.Guid)
            Try
                Dim oRow As SampleAttributeCodeRow
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttributeCode.FindBySampleAttributeCode_GUID(SampleAttributeCode_GUID)
                If oRow Is Nothing Then Exit Sub
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets all rows pertaining to the given MethodAttribute GUID to a deleted state
        ''' </summary>
        ''' <remarks>Cascade mark for deletion from MethodAttribute to dependent tables.</remarks>
        Protected Shared Sub MethodAttributeMarkDeleted(ByVal MethodAttribute_GUID As Guid)
            Dim oRow As MethodAttributeRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(MethodAttribute_GUID)
                If oRow Is Nothing Then Exit Sub

                '==========================================================================
                'MethodAttributeCode 
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_MethodAttribute_GUIDColumn.ColumnName, _
                                                                        MethodAttribute_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.MethodAttributeCode_GUIDColumn.ColumnName)
                    MethodAttributeCodeMarkDeleted(g)
                Next

                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the row of the MethodAttributeCodeTable with the specified GUID to a deleted state
        ''' </summary>
        ''' <remarks>Deepest level of MethodAttribute</remarks>
        Protected Shared Sub MethodAttributeCodeMarkDeleted(ByVal MethodAttributeCode_GUID As System.Guid)
            Try
                Dim oRow As MethodAttributeCodeRow

                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttributeCode.FindByMethodAttributeCode_GUID(MethodAttributeCode_GUID)
                If oRow Is Nothing Then Exit Sub
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets all rows pertaining to the given OrganizationGroup GUID to a deleted state
        ''' </summary>
        ''' <remarks>Cascade mark for deletion from OrganizationGroup to dependent tables.</remarks>
        Protected Shared Sub OrganizationGroupMarkDeleted(ByVal OrganizationGroup_GUID As Guid)
            ' Cascades into every organization of the group and their MM_Organization_Method rows.
            ' There is no check for referencing methods here, unlike
            ' Organization.DeleteOrganization.
            Dim oRow As OrganizationGroupRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.OrganizationGroup.FindByOrganizationGroup_GUID(OrganizationGroup_GUID)
                If oRow Is Nothing Then Exit Sub
                '==========================================================================
                'Organization dependent on OrganizationGroup
                For Each g As Guid In RelationshipTools.GetRelatedGUIDs(My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.Organization_OrganizationGroup_GUIDColumn.ColumnName, _
                                                                        OrganizationGroup_GUID, _
                                                                        My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.Organization_GUIDColumn.ColumnName)
                    'Sets row status to deleted in Organization
                    OrganizationMarkDeleted(g)
                Next
                ' The group row is marked after its organizations.
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets all rows pertaining to the given Organization GUID to a deleted state
        ''' </summary>
        ''' <remarks>Cascade mark for deletion from Organization to dependent tables.</remarks>
        Protected Shared Sub OrganizationMarkDeleted(ByVal Organization_GUID As Guid)
            Dim oRow As OrganizationRow
            Try
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Organization.FindByOrganization_GUID(Organization_GUID)
                ' Only the MM_Organization_Method link rows are marked; the linked methods
                ' themselves remain.
                If oRow Is Nothing Then Exit Sub

                '==========================================================================
                'MM_Organization_Method
                MM_Organization_MethodMarkDeleted(Organization_GUID)

                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the row of the Reference_Book table with the specified GUID to a deleted state
        ''' </summary>
        Protected Shared Sub ReferenceBookMarkDeleted(ByVal Book_GUID As System.Guid)
            Try
                Dim oRow As Reference_BookRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Book.FindByBook_GUID(Book_GUID)

                If oRow Is Nothing Then Exit Sub

                ' A reference GUID is matched against MM_Reference_GUID. Books, journals and
                ' websites all clear their links through the same MM_Method_Reference table.
                MM_Method_ReferenceMarkDeleted(Book_GUID)
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the row of the Reference_Journal table with the specified GUID to a deleted state
        ''' </summary>
        Protected Shared Sub ReferenceJournalMarkDeleted(ByVal Journal_GUID As System.Guid)
            Try
                Dim oRow As Reference_JournalRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_Journal.FindByJournal_GUID(Journal_GUID)

                If oRow Is Nothing Then Exit Sub

                MM_Method_ReferenceMarkDeleted(Journal_GUID)
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the row of the Reference_WebSite table with the specified GUID to a deleted state
        ''' </summary>
        Protected Shared Sub ReferenceWebsiteMarkDeleted(ByVal WebSite_GUID As System.Guid)
            Try
                Dim oRow As Reference_WebSiteRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Reference_WebSite.FindByWebSite_GUID(WebSite_GUID)

                If oRow Is Nothing Then Exit Sub

                MM_Method_ReferenceMarkDeleted(WebSite_GUID)

                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the row of the MethodVersion table with the specified GUID to a deleted state
        ''' </summary>
        Protected Shared Sub MethodVersionMarkDeleted(ByVal MethodVersion_GUID As Guid)
            Try
                Dim oRow As MethodVersionRow

                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.FindByMethodVersion_GUID(MethodVersion_GUID)
                If oRow Is Nothing Then Exit Sub
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the row of the ProtocolVersion table with the specified GUID to a deleted state
        ''' </summary>
        Protected Shared Sub ProtocolVersionMarkDeleted(ByVal ProtocolVersion_GUID As Guid)
            Try
                Dim oRow As ProtocolVersionRow
                oRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.FindByProtocolVersion_GUID(ProtocolVersion_GUID)
                If oRow Is Nothing Then Exit Sub
                oRow.Delete()
            Catch ex As Exception
                ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Sub

#End Region
    End Class
End Namespace
