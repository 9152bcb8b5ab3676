Imports System.Linq

''' <summary>
''' The rules the save job rests on: CalculationTools formulas (operator precedence, left to right) and
''' the limits MethodEntryDetails.HasErrors checks, on the Trees method of the sample unit.
''' </summary>
Public Class RuleTests
    Implements IClassFixture(Of RuleTests.TreesEntry)

    ''' <summary>The Trees method's entry tables on a fresh unit, loaded by DataEntry as the program does.</summary>
    Public Class TreesEntry
        Implements IDisposable
        ''' <summary>
        ''' xUnit builds this fixture once for the class and disposes it after the last test. Every
        ''' test therefore shares this unit, dataset and details, and a test that changes shared
        ''' rows must put them back.
        ''' </summary>
        Public ReadOnly Unit As New TestUnit()
        Public ReadOnly Details As MethodEntryDetails
        Public ReadOnly DataSet As PELTALINDataSet

        Public Sub New()
            ' The form is shown only so that its load fills _DataSet. The dataset is kept after
            ' the form is disposed, and the details are built on the first sample event with no
            ' owner form.
            Using entry As New DataEntry(New Form1().getSQLConnection(Unit.SdfPath))
                entry.Show()
                TestUnit.Pump()
                DataSet = TestUnit.Field(Of PELTALINDataSet)(entry, "_DataSet")
            End Using
            Dim trees As PELTALINDataSet.MethodRow = DataSet.Method.Rows.Cast(Of PELTALINDataSet.MethodRow)().Single(Function(m) m.Method_Name = "Trees")
            Details = New MethodEntryDetails(Nothing, DataSet, trees, DataSet.SampleEvent(0))
        End Sub

        ''' <summary>A new record, made the way Enter Data makes it: sample row first, then the attribute row.</summary>
        Public Function NewRecord() As DataRow
            ' EndEdit commits the sample row before the attribute view is filtered on the GUID of
            ' the view's first sample row. Repeated calls therefore all filter on that first row.
            Details.SampleAttributeDataView.AddNew().EndEdit()
            Details.MethodAttributeDataView.RowFilter = DataViewTools.GetFilterStringByGUIDs("AttributeData_SampleRow_GUID", CType(Details.SampleAttributeDataView(0)("SampleData_SampleRow_GUID"), Guid))
            Dim row As DataRowView = Details.MethodAttributeDataView.AddNew()
            row.EndEdit()
            Return row.Row
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Unit.Dispose()
        End Sub
    End Class

    ''' <summary>
    ''' This is the shared fixture, passed in through the constructor by xUnit.
    ''' </summary>
    Private ReadOnly _Trees As TreesEntry

    Public Sub New(ByVal trees As TreesEntry)
        _Trees = trees
    End Sub

    ''' <summary>
    ''' Each case traces a rule. 2*3+4 is 6+4, which gives 10. 8-3-2 is (8-3)-2, which gives 3, not
    ''' 7. 1+2&gt;=3 is 3&gt;=3, which gives 1, so + binds tighter than &gt;=. A true comparison
    ''' gives "1". Division by zero, a dangling operator and an empty formula all give "".
    ''' </summary>
    <Theory>
    <InlineData("2*3+4", "10")>
    <InlineData("8-3-2", "3")>
    <InlineData("(2+3)*2", "10")>
    <InlineData("5+6/0", "")>
    <InlineData("1+2>=3", "1")>
    <InlineData("2>1", "1")>
    <InlineData("(2-5)*2", "-6")>
    <InlineData("3+*4", "")>
    <InlineData("", "")>
    Public Sub FormulasFollowPrecedenceLeftToRight(ByVal formula As String, ByVal expected As String)
        ' NewRow makes a detached row with the table's columns. Any field a formula reads is taken
        ' from this row.
        Dim row As DataRow = _Trees.Details.MethodAttributeDataTable.NewRow()
        Assert.Equal(expected, CalculationTools.Calculations(_Trees.Details.MethodAttributeDataTable, formula, _Trees.Details.MethodRow, row, _Trees.Details))
    End Sub

    <Fact>
    Public Sub FormulasReadDecimalPointsUnderACommaCulture()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' de-DE uses a comma as the decimal separator, yet 1.5 must still read as one and a half,
        ' giving (1.5+1)*2 = 5. The Finally restores the thread's culture for the tests that
        ' follow.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Dim row As DataRow = _Trees.Details.MethodAttributeDataTable.NewRow()
            Assert.Equal(5D, Decimal.Parse(CalculationTools.Calculations(_Trees.Details.MethodAttributeDataTable, "(1.5+1)*2", _Trees.Details.MethodRow, row, _Trees.Details)))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub FormulaFieldsReadTheRowAndFailWhenUnknownOrEmpty()
        Dim row As DataRow = _Trees.Details.MethodAttributeDataTable.NewRow()
        ' A field reference is the method GUID in N format (32 hex digits, no hyphens), a dot and
        ' the column, inside brackets. With Height 2.5, times 2 gives "5.0". An unknown method
        ' GUID or a null field gives "".
        Dim field As String = "[" & _Trees.Details.MethodRow.Method_GUID.ToString("N") & ".Height]"
        row("Height") = 2.5
        Assert.Equal("5.0", CalculationTools.Calculations(_Trees.Details.MethodAttributeDataTable, field & "*2", _Trees.Details.MethodRow, row, _Trees.Details))
        Assert.Equal("", CalculationTools.Calculations(_Trees.Details.MethodAttributeDataTable, "[" & Guid.NewGuid().ToString("N") & ".Height]", _Trees.Details.MethodRow, row, _Trees.Details))
        row("Height") = DBNull.Value
        Assert.Equal("", CalculationTools.Calculations(_Trees.Details.MethodAttributeDataTable, field & "+1", _Trees.Details.MethodRow, row, _Trees.Details))
    End Sub

    <Fact>
    Public Sub HasErrorsChecksEachLimit()
        ' Every value sits inside its limits: Height 99.5 is under 100 with one decimal, and Stems
        ' 50 equals its maximum, so the bounds are inclusive.
        Dim row As DataRow = _Trees.NewRecord()
        Dim abco As Guid = _Trees.DataSet.LocalSpecies.Rows.Cast(Of PELTALINDataSet.LocalSpeciesRow)().Single(Function(s) s.LocalSpecies_Symbol = "ABCO").LocalSpecies_GUID
        row("Species") = abco
        row("Status") = "L"
        row("Height") = 99.5
        row("Stems") = 50
        Assert.False(_Trees.Details.HasErrors())

        ' A bound or a value that does not parse as a number is an error, not only a mark.
        Dim stems As PELTALINDataSet.MethodAttributeRow = _Trees.DataSet.MethodAttribute.Rows.Cast(Of PELTALINDataSet.MethodAttributeRow)().Single(Function(a) a.MethodAtt_FieldName = "Stems")
        ' A non-numeric maximum marks the value "Invalid Value". It is set back to "50" because
        ' the attribute row is shared.
        stems.MethodAtt_Value_Maximum = "fifty"
        Assert.True(_Trees.Details.HasErrors())
        Assert.Equal("Invalid Value", row.GetColumnError("Stems"))
        stems.MethodAtt_Value_Maximum = "50"
        Dim crew As PELTALINDataSet.SampleAttributeRow = _Trees.DataSet.SampleAttribute.Rows.Cast(Of PELTALINDataSet.SampleAttributeRow)().Single(Function(a) a.SampleAtt_FieldName = "Crew")
        ' A minimum on Crew makes its text "AB" be read as a number, and that fails. The minimum
        ' is nulled again afterwards.
        crew.SampleAtt_Value_Minimum = "0"
        _Trees.Details.SampleAttributeDataView(0)("Crew") = "AB"
        Assert.True(_Trees.Details.HasErrors())
        Assert.Equal("Invalid Value", _Trees.Details.SampleAttributeDataView(0).Row.GetColumnError("Crew"))
        crew.SetSampleAtt_Value_MinimumNull()

        ' Each value breaks one rule: the GUID is not a LocalSpecies row, X is not in the Status
        ' list, 12.25 has two decimals where one is allowed, and 51 is over the maximum of 50.
        row("Species") = Guid.NewGuid()
        row("Status") = "X"
        row("Height") = 12.25
        row("Stems") = 51
        Assert.True(_Trees.Details.HasErrors())
        Assert.Equal("Species not in LocalSpecies", row.GetColumnError("Species"))
        Assert.Equal("Code is limit to list, this value is not in the list", row.GetColumnError("Status"))
        Assert.Equal("Too many Decimal Places: 1", row.GetColumnError("Height"))
        Assert.Equal("Maximum value of this column is: 50", row.GetColumnError("Stems"))

        row("Species") = DBNull.Value
        row("Status") = "D"
        row("Height") = -1.0
        row("Stems") = 1
        Assert.True(_Trees.Details.HasErrors())
        Assert.Equal("Null Values Not Allowed", row.GetColumnError("Species"))
        Assert.Equal("Minimum value of this column is: 0", row.GetColumnError("Height"))
        ' D is in the list, so HasErrors leaves no error on Status even though the previous call
        ' marked it. Height of -1 is under the minimum of 0.
        Assert.Equal("", row.GetColumnError("Status"))

        Dim sample As DataRow = _Trees.Details.SampleAttributeDataView(0).Row
        ' The 21 characters are one more than Crew's maximum length of 20.
        sample("Crew") = New String("x"c, 21)
        Assert.True(_Trees.Details.HasErrors())
        Assert.Equal("Maximum length of this column is: 20", sample.GetColumnError("Crew"))
        ' Reload is called on the details that every test in this class shares.
        _Trees.Details.Reload()
    End Sub
End Class
