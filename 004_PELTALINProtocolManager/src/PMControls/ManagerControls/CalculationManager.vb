' Shows and edits the calculation of one attribute, which may be stored in either the
' sample-attribute table or the method-attribute table of the current dataset. SetAttributeGUID
' finds the table that holds the GUID, records it in _TableName and binds the equation label to
' that row. The edit menu handler later uses _Attribute_GUID and _TableName to send editing to the
' matching element class. SetAttributeGUID therefore has to run before the menu is used.
Namespace PMControls.ManagerControls
Public Class CalculationManager

    ''' <summary>
    ''' Key of the attribute being shown; it is set only by SetAttributeGUID.
    ''' </summary>
    Private _Attribute_GUID As Guid
    ''' <summary>
    ''' Name of the table that holds _Attribute_GUID; it picks the branch in both the binding code
    ''' and the edit handler.
    ''' </summary>
    Private _TableName As String
    Private _AttributeFilterString As String

    Private Sub mnbEditCalculation_Activate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnbEditCalculation.Activate
        Try
            ' Before any attribute is set, _TableName is Nothing and matches neither table name,
            ' so activation does nothing.
            Select Case _TableName
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
                    PMElements.SampleAttribute.EditSampleAttributeCalculation(_Attribute_GUID)
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName
                    PMElements.MethodAttribute.EditMethodAttributeCalculation(_Attribute_GUID)
            End Select
        Catch ex As Exception
            ErrorModule.ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try
    End Sub

    Public Sub SetAttributeGUID(ByVal Attribute_GUID As Guid)
        Try
            _Attribute_GUID = Attribute_GUID

            ' Sample attributes are checked first; a GUID found in neither table leaves _TableName
            ' as it was after any earlier call.
            If My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.FindBySampleAtt_GUID(Attribute_GUID) IsNot Nothing Then
                _TableName = My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
            ElseIf My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.FindByMethodAtt_GUID(Attribute_GUID) IsNot Nothing Then
                _TableName = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName
            End If

            ' The binding source points at whichever table was resolved above.
            AttributeBindingSource.DataMember = _TableName
            AttributeBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

            Select Case _TableName
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.TableName
                    ' The GUID filter narrows the bound view to the single matching row, so the
                    ' label binding below shows that attribute's calculation text.
                    AttributeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_GUIDColumn.ColumnName, _Attribute_GUID)
                    lblEquation.DataBindings.Add(New Binding("Text", AttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.SampleAttribute.SampleAtt_CalculationColumn.ColumnName, True))
                Case My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.TableName
                    ' The method branch mirrors the sample branch, using the method table's GUID
                    ' and calculation columns.
                    AttributeBindingSource.Filter = Utilities.DataViewTools.GetFilterStringByGuid(My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_GUIDColumn.ColumnName, _Attribute_GUID)
                    lblEquation.DataBindings.Add(New Binding("Text", AttributeBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodAttribute.MethodAtt_CalculationColumn.ColumnName, True))
            End Select


        Catch ex As Exception
            ' Failures are logged and not rethrown, so the caller gets no signal when binding did
            ' not complete.
            ErrorModule.ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try
    End Sub

    Private Sub CalculationManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
