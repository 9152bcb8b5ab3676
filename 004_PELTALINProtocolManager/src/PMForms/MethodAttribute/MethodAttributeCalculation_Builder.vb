' Edits the calculation attached to one method attribute by handing saving, change reporting and
' edit completion to its embedded calculation builder control, logging any exception instead of
' rethrowing it.
Imports PELTALIN.ProtocolManager.PMControls
Imports PELTALIN.ProtocolManager.PMControls.Calculation_Builder
Imports PELTALIN.ProtocolManager.PMDataSets.PMDataSet
Imports PELTALIN.ProtocolManager.PMDataSets.PMDataSetTableAdapters
Imports System.Windows.Forms
Imports PELTALIN.ClassLibrary
Imports PELTALIN.ClassLibrary.DataStructures.Interfaces
Imports PELTALIN.ClassLibrary.DataStructures
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.ClassLibrary.Utilities

Namespace PMForms.MethodAttribute

    Public Class MethodAttributeCalculation_Builder
        Inherits WinForms.Abstract_Builder

		#Region " Constructors "

		''' <summary>
		''' The GUID is passed to the control only after InitializeComponent, since the control does
		''' not exist before that call.
		''' </summary>
		Public Sub New(ByVal MethodAttribute_GUID As Guid)
            ' The base form gets the application's current Protocol Manager dataset and solution
            ' name.
            MyBase.New(My.Application.CurrentProtocolManagerDataInstance.DataSet, My.Application.gbl_CurrentSolutionName)

            ' This call is required by the Windows Form Designer.
			InitializeComponent()

			' Add any initialization after the InitializeComponent() call.
			'====================================
			pmcCalculation_Builder.SetAttributeGUID(MethodAttribute_GUID)
        End Sub
        
        Protected Overrides Function Save_Records() As Boolean
            Try

                Return pmcCalculation_Builder.Save_Records()

            Catch ex As Exception
                ' After logging, the function returns False, the Boolean default.
                LogExceptionInFunction(ex, False)
            End Try
        End Function

        Protected Overrides Function GetChangesString() As String
            Try

                Return pmcCalculation_Builder.GetChangesString()

            Catch ex As Exception
                ' On an exception this returns Nothing, the String default.
                LogExceptionInFunction(ex, False)
            End Try
        End Function

		Protected Overrides Sub EndEdit()
			Try
				pmcCalculation_Builder.EndEdit()

			Catch ex As Exception
				LogExceptionInFunction(ex, False)
			End Try
		End Sub
#End Region

    End Class
End Namespace
