Imports System.Reflection
Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ProtocolManager.PMControls.ManagerControls
Imports PELTALIN.ProtocolManager.PMElements
Imports MB = PELTALIN.ProtocolManager.PMForms.Method.Method_Builder

''' <summary>
''' The method and sample attribute builders of a method: codes typed into the Codes grids, and a
''' calculation built with Edit Calculation on the Calculation tab. Each is checked after the
''' method is saved and reloaded.
''' </summary>
<Collection("Dialogs")>
Public Class AttributeBuilderTests
    Implements IClassFixture(Of PMDatabase)

    Private ReadOnly db As PMDatabase

    Public Sub New(ByVal fixture As PMDatabase)
        db = fixture
    End Sub

    ''' <summary> A new method with Decimal number attributes and, when named, a sample attribute. </summary>
    Private Shared Function NewMethod(ByVal sampleAttribute As String, ByVal ParamArray attributes() As String) As Guid
        Dim answers As New List(Of Action(Of Form))
        Dim name As String = "Method " & Guid.NewGuid.ToString("N").Substring(0, 6)
        answers.Add(Build(name, Sub(f)
                                    For Each a As String In attributes
                                        Activate(CType(f, MB).pmcMethodAttributeManager.mnbMethodAttribute_New)
                                    Next
                                    If sampleAttribute IsNot Nothing Then Activate(CType(f, MB).pmcSampleAttributeManager.mnbSampleAttribute_New)
                                End Sub))
        For Each a As String In attributes
            answers.Add(Build(a, Sub(f)
                                     Dim dataType As ComboBox = Find(Of ComboBox)(f, "cboDataType")
                                     dataType.SelectedIndex = dataType.FindStringExact("Decimal number")
                                     Leave(dataType)
                                 End Sub))
        Next
        If sampleAttribute IsNot Nothing Then answers.Add(Build(sampleAttribute))
        answers.Add(Version("v1"))
        Return Run(Function() Method.NewMethod(), answers.ToArray)
    End Function

    ''' <summary> Selects the row whose column holds the value, as a click on the row does. </summary>
    Private Shared Sub SelectRow(ByVal grid As DataGridView, ByVal column As String, ByVal value As String)
        grid.ClearSelection()
        grid.Rows.Cast(Of DataGridViewRow).Single(Function(r) value.Equals(r.Cells(column).Value)).Selected = True
    End Sub

    ''' <summary> Clicks a builder's tab. </summary>
    Private Shared Function ShowTab(ByVal f As Form, ByVal name As String) As TabPage
        Dim page As TabPage = Find(Of TabPage)(f, name)
        CType(page.Parent, TabControl).SelectedTab = page
        Application.DoEvents()
        Return page
    End Function

    ''' <summary>
    ''' An attribute builder's Codes tab: clicks the grid's new row, types the code and its text
    ''' into the row the grid then stands on, clicks the first row (which commits the typed one)
    ''' and saves.
    ''' </summary>
    Private Shared Function TypeCode(ByVal table As String, ByVal ParamArray values() As String) As Action(Of Form)
        Return Sub(f)
                   Dim grid As DataGridView = Find(Of DataGridView)(ShowTab(f, "tabCodes"), "dtg" & table & "s")
                   grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(table & "_Code")
                   For i As Integer = 0 To 1
                       grid.CurrentCell = grid.CurrentRow.Cells(table & {"_Code", "_Text"}(i))
                       grid.BeginEdit(True)
                       grid.EditingControl.Text = values(i)
                       grid.EndEdit()
                   Next
                   grid.CurrentCell = grid.Rows(0).Cells(table & "_Code")
                   Click(f, "btnSaveAndClose")
               End Sub
    End Function

    <Fact>
    Public Sub Codes_TypedIntoMethodAndSampleAttributeGrids_SavedWithMethod()
        Dim ds As PMDataSet = db.Connect().DataSet
        Dim m As Guid = NewMethod("Observer", "Cond")
        ' The attribute builders as the method builder's Edit buttons open them; then the method is saved.
        Run(Function() MethodAttribute.EditMethodAttribute(m, ds.Method.FindByMethod_GUID(m).GetMethodAttributeRows.Single.MethodAtt_GUID),
            TypeCode("MethodAttributeCode", "G", "Good"))
        Run(Function() SampleAttribute.EditSampleAttribute(m, ds.Method.FindByMethod_GUID(m).GetSampleAttributeRows.Single(Function(a) a.SampleAtt_FieldName = "Observer").SampleAtt_GUID),
            TypeCode("SampleAttributeCode", "A", "Ann"))
        Run(Function() Method.EditMethod(m), Sub(f) Click(f, "btnSaveAndClose"))
        Dim saved As PMDataSet.MethodRow = Reload().Method.FindByMethod_GUID(m)
        Dim good As PMDataSet.MethodAttributeCodeRow = saved.GetMethodAttributeRows.Single.GetMethodAttributeCodeRows.Single(Function(c) "G".Equals(c("MethodAttributeCode_Code")))
        Assert.Equal("Good", good.MethodAttributeCode_Text)
        Assert.True(good.MethodAttributeCode_Active)
        Dim ann As PMDataSet.SampleAttributeCodeRow = saved.GetSampleAttributeRows.Single(Function(a) a.SampleAtt_FieldName = "Observer").GetSampleAttributeCodeRows.Single(Function(c) "A".Equals(c("SampleAttributeCode_Code")))
        Assert.Equal("Ann", ann.SampleAttributeCode_Text)
        Assert.True(ann.SampleAttributeCode_Active)
    End Sub

    <Fact>
    Public Sub Calculation_BuiltWithEditCalculation_SavedWithMethod()
        db.Connect()
        Dim m As Guid = NewMethod(Nothing, "Length", "Width", "Area")
        Dim shown As String = Nothing
        Run(Function() Method.EditMethod(m),
            Sub(f)
                SelectRow(Find(Of DataGridView)(f, "dtgMethodAttributes"), "MethodAtt_FieldName", "Area")
                Activate(CType(f, MB).pmcMethodAttributeManager.mnbMethodAttribute_Edit)
                Click(f, "btnSaveAndClose")
            End Sub,
            Sub(f)
                ShowTab(f, "tabCalculation")
                Activate(Find(Of CalculationManager)(f, "pmcCalculationManager").mnbEditCalculation)
                shown = Find(Of Label)(f, "lblEquation").Text
                Click(f, "btnSaveAndClose")
            End Sub,
            Sub(f)
                ' A double-click on a listed attribute puts it into the formula.
                Dim fields As DataGridView = Find(Of DataGridView)(f, "dtgMethodAttributes")
                Dim pick As Action(Of String) = Sub(name)
                                                    SelectRow(fields, "MethodAtt_FieldName", name)
                                                    GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(fields, New Object() {EventArgs.Empty})
                                                End Sub
                pick("Length")
                ' A click after the inserted name puts the caret there (the first insertion leaves it at 0).
                Find(Of TextBox)(f, "txtEquation").Select(Find(Of TextBox)(f, "txtEquation").TextLength, 0)
                Click(f, "Multiply")
                pick("Width")
                Click(f, "btnSaveAndClose")
            End Sub)
        Assert.Equal("[MethodAttribute.Length]*[MethodAttribute.Width]", shown)
        Assert.Equal(shown, Reload().Method.FindByMethod_GUID(m).GetMethodAttributeRows.Single(Function(a) a.MethodAtt_FieldName = "Area").MethodAtt_Calculation)
    End Sub

    Private Function Reload() As PMDataSet
        Return db.Connect().DataSet
    End Function

End Class
