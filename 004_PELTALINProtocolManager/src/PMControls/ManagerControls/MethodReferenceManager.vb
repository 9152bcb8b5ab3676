' Shows the references linked to one method as a stack of reference controls and lets the user
' change that selection. SetMethod_GUID stores the method's Guid, rebuilds the panel and clears
' the change flag, so it should run before the select action is used. The select action hands the
' Guid to the Method element and, when that reports True, sets the change flag and rebuilds the
' panel. Errors are logged, not rethrown.
Imports System.Windows.Forms
Imports PELTALIN.Utilities
Imports PELTALIN.ErrorModule
Imports PELTALIN.ProtocolManager.PMControls.ReferenceControls

Namespace PMControls.ManagerControls
Public Class MethodReferenceManager

    Private _Method_GUID As System.Guid


    Private Sub mnbSelectReferences_Activate(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnbSelectReferences.Activate
        Try
            ' A True result means the selection changed, so only then is the panel rebuilt and the
            ' control marked as changed.
            If PELTALIN.ProtocolManager.PMElements.Method.SelectMethodReferences(Me._Method_GUID) Then
                Me._HasChanges = True
                Me.FillReferences()
            End If
        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub


#Region " Displaying References "

    Private Sub FillReferences()
        Try
            ' The controls are copied into an array first so they can be disposed after the panel
            ' is cleared. With no controls the array is empty.
            Dim OldControls(Me.pnlReferenceMLAPanel.Controls.Count - 1) As Control
            Me.pnlReferenceMLAPanel.Controls.CopyTo(OldControls, 0)
            Me.pnlReferenceMLAPanel.Controls.Clear()
            For Each OldControl As Control In OldControls
                OldControl.Dispose()
            Next
            Dim Ref As ReferenceMLAControl
            ' The view keeps only current rows of this method, so deleted links are not shown.
            Using ReferenceView As New DataView(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference, Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Method_GUIDColumn.ColumnName, Me._Method_GUID), "", DataViewRowState.CurrentRows)
                For Each ReferenceRow As DataRowView In ReferenceView
                    Ref = New ReferenceMLAControl(DirectCast(ReferenceRow(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_Reference_GUIDColumn.ColumnName), System.Guid), False)
                    Me.pnlReferenceMLAPanel.Controls.Add(Ref)
                    Ref.Dock = DockStyle.Top
                    ' Top-docked controls stack in reverse z-order. SendToBack puts the primary
                    ' reference at the very top, and BringToFront places each other reference
                    ' below those added earlier.
                    If CBool(ReferenceRow(My.Application.CurrentProtocolManagerDataInstance.DataSet.MM_Method_Reference.MM_PrimaryColumn.ColumnName)) Then
                        Ref.PrimaryReference = True
                        Ref.SendToBack()
                    Else
                        Ref.PrimaryReference = False
                        Ref.BringToFront()
                    End If
                Next
            End Using
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Set by a successful selection and reset by SetMethod_GUID.
    ''' </summary>
    Private _HasChanges As Boolean

#Region " Filtering in PM "

    Public Sub SetMethod_GUID(ByVal Method_GUID As System.Guid)
        Try
            Me._Method_GUID = Method_GUID
            Me.FillReferences()
            Me._HasChanges = False
        Catch ex As Exception
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private _readonly As Boolean = False
    Public Property ControlReadOnly() As Boolean
        Get
            Try
                Return Me._readonly
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Get
        Set(ByVal value As Boolean)
            Try
                If Not Me._readonly = value Then
                    ' This runs only when the value changes, so the old flag equals Not value. The
                    ' toolbar is therefore hidden while read-only.
                    Me.tbrReferences.Visible = Me._readonly
                    Me._readonly = value
                End If
            Catch ex As Exception
                ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
            End Try
        End Set
    End Property


#End Region

End Class
End Namespace
