Imports System.Windows.Forms.DataGridView

Namespace PMControls
''' <summary>
''' CancelEdit drops the proposed change, while RejectChanges restores the dataset's original value.
''' When HasProposedChanges is true, EndEdit is where those changes are committed to the dataset.
''' </summary>
Public Interface EditingControlInterface
    'note: the descriptions for these functions are generalized. The actual
    'implementaion will be determined by the object implementing the interface.
    Sub CancelEdit()
    'removes the proposed changes from the edit control
    'for a combo box this is (i think) synonomous with "declining the addition"
    'so i'm unsure if the item was actually added to the dataset. I'm going to assume not
    Sub RejectChanges()
    'clears the current proposed changes and restores to the original value in the dataset
    Function HasProposedChanges() As Boolean
    'indicates if there are proposed changes between the dataset and edit control
    'if there are changes, they need to be saved in the dataset
    Sub EndEdit()
    'tell the edit control that you are done with it
    'deal with any proposed changes (such as committing changes back to a dataset)
    Function HasErrors() As Boolean
    ''' <summary>
    ''' Used together with HasErrors.
    ''' </summary>
    Function GetErrorString() As String
End Interface
End Namespace
