Imports PELTALIN.ErrorModule
Imports PELTALIN.ProtocolManager.PMUtils
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.Utilities


Namespace PMForms
''' <summary>
''' This form should always be called with a unique Guid.
''' </summary>
''' <remarks>
''' For new data of this type, sending the "CurrentGuid" of the 
''' element without any data will generate a new data row with the 
''' appropriate "guid"
''' </remarks>
Public Class Version_Builder
#Region " Enumerations "

    ''' <summary>
    ''' Enumerates the element types that can have versions.
    ''' </summary>
    Public Enum VersionTypeEnum
        ''' <summary>
        ''' Starting at 1 means the default value 0 matches no branch, so nothing is looked up or
        ''' bound for it.
        ''' </summary>
        Method = 1
        Protocol
    End Enum

#End Region

    'btnSave_Click To Save Changes.

#Region " Variable Declarations "

    'This will be the Guid for the data in the datarow.
    Dim _GUID As Guid

    'This integer will denote whether ther user is editing
    'a protocol or method's versions.
    Dim _VersionType As VersionTypeEnum

    'The current parent guid is required so that the form knows 
    'who to attach the data to.
    Dim _ParentGuid As Guid

    'The datarow will be linked to the current node/data type.
    Dim _DataRow As DataRow

    'This data is entered so we can try and find any versions that may
    'exist if the parent guid is a child of a new parent guid.
    Dim _PreviousParentGUID As Guid

#End Region

#Region " Constructors "

    ''' <summary>
    ''' CurrentGuid is the method or protocol guid. parentGUID may be Guid.Empty when there is no
    ''' previous parent family.
    ''' </summary>
    Public Sub New(ByVal CurrentGuid As Guid, ByVal parentGUID As Guid, ByVal VersionType As VersionTypeEnum)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        Try
            'Add any initialization after the InitializeComponent() call.
            _VersionType = VersionType
            ' CurrentGuid is the element that owns the version. parentGUID is kept only for the
            ' family lookup in AddingNew.
            _ParentGuid = CurrentGuid
            _PreviousParentGUID = parentGUID

            If VersionType = VersionTypeEnum.Method Then
                ' If no version is found, _GUID stays Guid.Empty until AddNew assigns it.
                _DataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.FindByMethodVersion_GUID(PMUtils.Version_Helpers.GetVersionGUIDGivenMethodGUID(CurrentGuid))

                If _DataRow Is Nothing Then
                    '     Attempt to find the 'most recent version of the element with the current family guid.
                    Me.VersionBindingSource_AddingNew(Me.VersionBindingSource, New System.ComponentModel.AddingNewEventArgs)
                Else
                    _GUID = PMUtils.Version_Helpers.GetVersionGUIDGivenMethodGUID(CurrentGuid)
                End If

                SetVersionBindingSources()
                'Filter the data only returning the current datarows.
                Me.VersionBindingSource.Filter = DataViewTools.GetFilterStringByGuid("MethodVersion_GUID", _GUID)


                'Set Element Name
                Dim method As PMDataSet.MethodRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Method.FindByMethod_GUID(CurrentGuid)
                ' A missing element leaves the name label blank rather than failing.
                If method IsNot Nothing Then
                    Me.lblElementNameViewer.Text = method.Method_Name
                End If

            ElseIf VersionType = VersionTypeEnum.Protocol Then
                _DataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.FindByProtocolVersion_GUID(PMUtils.Version_Helpers.GetVersionGUIDGivenProtocolGUID(CurrentGuid))

                If _DataRow Is Nothing Then
                    '     Attempt to find the 'most recent version of the element with the current family guid.
                    Me.VersionBindingSource_AddingNew(Me.VersionBindingSource, New System.ComponentModel.AddingNewEventArgs)
                Else
                    _GUID = PMUtils.Version_Helpers.GetVersionGUIDGivenProtocolGUID(CurrentGuid)
                End If

                SetVersionBindingSources()
                'Filter the data only returning the current datarows.
                Me.VersionBindingSource.Filter = DataViewTools.GetFilterStringByGuid("ProtocolVersion_GUID", _GUID)

                'Set Element Name
                Dim protocol As PMDataSet.ProtocolRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Protocol.FindByProtocol_GUID(CurrentGuid)
                If protocol IsNot Nothing Then
                    Me.lblElementNameViewer.Text = protocol.Protocol_Name
                End If
            End If


        Catch ex As Exception
            ' Errors are logged and the form still opens, possibly without data bindings.
            ExceptionHandling.LogExceptionInFormNew(ex, False)
        End Try

    End Sub

#End Region

#Region " Form Events "

    Private Sub Version_Builder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Set the title text of the current form.
            Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
            ' set focus to the Save button
            btnSave.Select()

        Catch ex As Exception
            ExceptionHandling.LogExceptionInFormLoad(ex, False)
        End Try
    End Sub

#End Region

#Region " Bindingsource Events "

    Private Sub VersionBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles VersionBindingSource.AddingNew
        Try

            If _VersionType = VersionTypeEnum.Method Then

                Dim drv As PMDataSet.MethodVersionRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.NewMethodVersionRow
                ' _GUID must be set here. The constructor filters on it right after AddNew
                ' returns.
                drv.MethodVersion_GUID = Guid.NewGuid
                _GUID = drv.MethodVersion_GUID
                drv.MethodVersion_Description = ""
                ' The local creation time becomes the timestamp shown in the read-only viewer
                ' label.
                drv.MethodVersion_TimeStamp = Date.Now
                ' The family comes from versions tied to parentGUID. When none is found, the
                ' element's own guid starts a new family, so a first version of a new method has
                ' Family_GUID equal to its Method_GUID.
                drv.MethodVersion_Family_GUID = PMUtils.Version_Helpers.GetVersionFamilyGUID(_PreviousParentGUID, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion, _
                                                                                    My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_Method_GUIDColumn.ColumnName, _
                                                                                    My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_Family_GUIDColumn.ColumnName)
                If drv.MethodVersion_Family_GUID.Equals(Guid.Empty) Then
                    drv.MethodVersion_Family_GUID = _ParentGuid
                End If
                ' The version always belongs to the current element, even when its family was
                ' inherited from the previous parent.
                drv.MethodVersion_Method_GUID = _ParentGuid

                _DataRow = drv
                ' The row joins the shared dataset table at creation, not at Save.
                My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.AddMethodVersionRow(drv)

            ElseIf _VersionType = VersionTypeEnum.Protocol Then
                Dim drv As PMDataSet.ProtocolVersionRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.NewProtocolVersionRow
                drv.ProtocolVersion_GUID = Guid.NewGuid
                _GUID = drv.ProtocolVersion_GUID
                drv.ProtocolVersion_Description = ""
                drv.ProtocolVersion_TimeStamp = Date.Now

                drv.ProtocolVersion_Family_GUID = PMUtils.Version_Helpers.GetVersionFamilyGUID(_PreviousParentGUID, My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion, _
                                                                                    My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Protocol_GUIDColumn.ColumnName, _
                                                                                    My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_Family_GUIDColumn.ColumnName)
                If drv.ProtocolVersion_Family_GUID.Equals(Guid.Empty) Then
                    drv.ProtocolVersion_Family_GUID = _ParentGuid
                End If
                drv.ProtocolVersion_Protocol_GUID = _ParentGuid

                _DataRow = drv
                My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.AddProtocolVersionRow(drv)

            End If

            ' The binding source takes this row as its new item instead of constructing one
            ' itself.
            e.NewObject = _DataRow

        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            VersionBindingSource.EndEdit()

            If _VersionType = VersionTypeEnum.Method Then
                ' Close is reached only if the update does not throw. On failure the error is
                ' logged and the dialog stays open with its edits.
                My.Application.CurrentProtocolManagerDataInstance.UpdateMethodVersion()
            ElseIf _VersionType = VersionTypeEnum.Protocol Then
                My.Application.CurrentProtocolManagerDataInstance.UpdateProtocolVersion()
            End If
            Me.Close()

        Catch ex As Exception
            ExceptionHandling.LogExceptionInHandler(ex, False)
        End Try

    End Sub

#End Region

#Region " Setup DataBindings "

    ''' <summary>
    ''' SetVersionBindingSources sets the databindings to the objects so 
    ''' that the io datasource will work with ease.
    ''' </summary>
    Private Sub SetVersionBindingSources()

        Try
            'Set the data member to a version table.
            If _VersionType = VersionTypeEnum.Method Then
                ' The Filter set by the constructor comes after this, so it narrows this table
                ' down to the single row with _GUID.
                VersionBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.TableName

                'Set DataSource
                VersionBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                'Set databindings for all of the 
                txtDescription.DataBindings.Add(New Binding("Text", VersionBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_DescriptionColumn.ColumnName, True))
                ' Each control may hold only one binding per property, so this method must run
                ' once per form instance.
                lblVersionDateTimeViewer.DataBindings.Add(New Binding("Text", VersionBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.MethodVersion.MethodVersion_TimeStampColumn.ColumnName, True))


            ElseIf _VersionType = VersionTypeEnum.Protocol Then
                VersionBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.TableName

                'Set DataSource
                VersionBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet

                'Set databindings for all of the 
                txtDescription.DataBindings.Add(New Binding("Text", VersionBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_DescriptionColumn.ColumnName, True))
                lblVersionDateTimeViewer.DataBindings.Add(New Binding("Text", VersionBindingSource, My.Application.CurrentProtocolManagerDataInstance.DataSet.ProtocolVersion.ProtocolVersion_TimeStampColumn.ColumnName, True))

            End If

        Catch ex As Exception
            ' A failure here leaves the form unbound, but the constructor goes on to set the
            ' filter and name.
            ExceptionHandling.LogExceptionInFunction(ex, False)
        End Try

    End Sub


#End Region

End Class
End Namespace
