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

    ''' <summary> The leftmost column a grid shows. </summary>
    Private Shared Function FirstShown(ByVal grid As DataGridView) As DataGridViewColumn
        Return grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).First
    End Function

    ''' <summary>
    ''' An attribute builder's Codes tab as a user fills it: for each code a click on the first cell
    ''' of the grid's new row, then the code, Tab, the text and Enter, each typed where the grid
    ''' stands; then Save &amp; Close.
    ''' </summary>
    Private Shared Function TypeCodes(ByVal grid As String, ByVal ParamArray typed() As String) As Action(Of Form)
        Return Sub(f)
                   Dim codes As DataGridView = Find(Of DataGridView)(ShowTab(f, "tabCodes"), grid)
                   For i As Integer = 0 To typed.Length - 1
                       If i Mod 2 = 0 Then codes.CurrentCell = codes.Rows(codes.NewRowIndex).Cells(FirstShown(codes).Index)
                       codes.BeginEdit(True)
                       codes.EditingControl.Text = typed(i)
                       GetType(DataGridView).GetMethod("ProcessDialogKey", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(codes, New Object() {If(i Mod 2 = 0, Keys.Tab, Keys.Enter)})
                   Next
                   Click(f, "btnSaveAndClose")
               End Sub
    End Function

    <Fact>
    Public Sub Codes_TypedIntoMethodAndSampleAttributeGrids_SavedAsTyped()
        Dim ds As PMDataSet = db.Connect().DataSet
        Dim m As Guid = NewMethod("Observer", "Cond")
        ' The attribute builders as the method builder's Edit buttons open them; then the method is saved.
        Run(Function() MethodAttribute.EditMethodAttribute(m, ds.Method.FindByMethod_GUID(m).GetMethodAttributeRows.Single.MethodAtt_GUID),
            TypeCodes("dtgMethodAttributeCodes", "G", "Good", "P", "Poor"))
        Run(Function() SampleAttribute.EditSampleAttribute(m, ds.Method.FindByMethod_GUID(m).GetSampleAttributeRows.Single(Function(a) a.SampleAtt_FieldName = "Observer").SampleAtt_GUID),
            TypeCodes("dtgSampleAttributeCodes", "A", "Ann"))
        Run(Function() Method.EditMethod(m), Sub(f) Click(f, "btnSaveAndClose"))
        Dim saved As PMDataSet.MethodRow = Reload().Method.FindByMethod_GUID(m)
        Assert.Equal({"G Good True", "P Poor True"}, saved.GetMethodAttributeRows.Single.GetMethodAttributeCodeRows.Select(Function(c) c("MethodAttributeCode_Code").ToString & " " & c("MethodAttributeCode_Text").ToString & " " & c("MethodAttributeCode_Active").ToString).OrderBy(Function(c) c))
        Assert.Equal({"A Ann True"}, saved.GetSampleAttributeRows.Single(Function(a) a.SampleAtt_FieldName = "Observer").GetSampleAttributeCodeRows.Select(Function(c) c("SampleAttributeCode_Code").ToString & " " & c("SampleAttributeCode_Text").ToString & " " & c("SampleAttributeCode_Active").ToString))
    End Sub

    <Fact>
    Public Sub MethodBuilder_AttributeGridShownFormatted_LookUpShowsName()
        db.Connect()
        Dim m As Guid = NewMethod(Nothing, "Depth")
        Run(Function() Method.EditMethod(m),
            Sub(f)
                ' The grid was formatted before its tab is first shown here.
                Dim grid As DataGridView = Find(Of DataGridView)(ShowTab(f, "tabMethodAttributes"), "dtgMethodAttributes")
                Assert.Equal("MethodAtt_FieldName", FirstShown(grid).Name)
                Dim shown As IEnumerable(Of String) = grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) CStr(grid.Rows(0).Cells(c.Index).FormattedValue))
                Assert.DoesNotContain(shown, Function(v) Guid.TryParse(v, Nothing))
                Assert.Equal("Decimal number", grid.Rows(0).Cells("MethodAtt_DataType_GUID").FormattedValue)
                Click(f, "btnSaveAndClose")
            End Sub)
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
