Option Strict On
Option Explicit On
Imports PELTALIN.ErrorModule.ExceptionHandling
Imports PELTALIN.Utilities
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess

Namespace PMForms.Program
''' <summary>
''' Read-only view of one Program row; the three text boxes share one binding source filtered down
''' to that row.
''' </summary>
Public Class Program_Properties

#Region " Declarations "

	Private _ProgramDataRow As PMDataSet.ProgramRow

#End Region

#Region "Initialization"

	Public Sub New(ByVal Program_GUID As Guid)

		' This call is required by the Windows Form Designer.
		InitializeComponent()

		Try
			'Find the data row of the requested Program
			_ProgramDataRow = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.FindByProgram_GUID(Program_GUID)
			' A missing row is thrown and caught below, so it is logged and the binding, contact
			' and filter steps are skipped: no program's data is shown.
			If _ProgramDataRow Is Nothing Then
				Throw New Exception("The Program you are attempting to view does not exist in the database you are connected to.")
			End If

			'Set up the program binding source
			SetProgramBindingSources()

			' The contact tab loads by its own GUID, not through the binding source.
			Me.pmcContactControl.SetLU_Contact_GUID(Me._ProgramDataRow.Program_Contact_GUID)

			'Filter the binding sources
			Me.ProgramBindingSource.Filter = DataViewTools.GetFilterStringByGuid( _
					My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_GUIDColumn.ColumnName, _
					Me._ProgramDataRow.Program_GUID)


		Catch ex As Exception
			LogExceptionInFormNew(ex, False)
		End Try

	End Sub

	Private Sub Program_Builder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

		Try
			' With a solution named "Trial A" the title becomes "Trial A | Program Properties".
			Me.Text = My.Application.gbl_CurrentSolutionName & " | " & Me.Text
		Catch ex As Exception
			LogExceptionInFormLoad(ex, False)
		End Try

	End Sub

	Private Sub SetProgramBindingSources()

		Try
			' All bindings use column names from the same dataset instance that the filter later
			' uses.
			ProgramBindingSource.DataMember = My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.TableName
			ProgramBindingSource.DataSource = My.Application.CurrentProtocolManagerDataInstance.DataSet


			'Individual bindings to the Program text boxes

			txtProgramName.DataBindings.Add( _
					New System.Windows.Forms.Binding( _
					"Text", _
					ProgramBindingSource, _
					My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_NameColumn.ColumnName, True))

			txtObjective.DataBindings.Add( _
					New System.Windows.Forms.Binding( _
					"Text", _
					ProgramBindingSource, _
					My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_ObjectiveColumn.ColumnName, True))

			txtDescription.DataBindings.Add( _
					New System.Windows.Forms.Binding( _
					"Text", _
					ProgramBindingSource, _
					My.Application.CurrentProtocolManagerDataInstance.DataSet.Program.Program_DescriptionColumn.ColumnName, True))


		Catch ex As Exception
			LogExceptionInFunction(ex, False)
		End Try

	End Sub

#End Region

#Region " Form Properties "

#End Region

End Class
End Namespace
