Imports PELTALIN.DataAccessModule.ProtocolManagerDataAccess
Imports PELTALIN.ProtocolManager.PMElements
Imports MB = PELTALIN.ProtocolManager.PMForms.Method.Method_Builder

''' <summary>
''' The method and sample attribute builders of a method: codes typed into the Codes grids,
''' checked after the method is saved and reloaded.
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

    Private Function Reload() As PMDataSet
        Return db.Connect().DataSet
    End Function

End Class
