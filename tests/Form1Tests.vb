Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Each test shows Form1 as the program does and works its controls as a user would.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and calls Dispose after it, so each test gets its
    ''' own form and table.
    ''' </summary>
    Private ReadOnly _form As New Databinding_Test.Form1
    Private ReadOnly _grid As UltraGrid
    Private ReadOnly _checkEditor As UltraCheckEditor
    Private ReadOnly _textEditor As UltraTextEditor
    Private ReadOnly _checkBox1 As CheckBox
    Private ReadOnly _table As DataTable
    Private ReadOnly _label As Control

    ''' <summary>
    ''' Show raises the form's Load event before the lookups. Controls(name) searches only the
    ''' form's direct children and gives Nothing when no name matches. The table is taken from the
    ''' grid's DataSource, so the tests check the same rows the grid is bound to.
    ''' </summary>
    Public Sub New()
        _form.Show()
        _grid = CType(_form.Controls("UltraGrid1"), UltraGrid)
        _checkEditor = CType(_form.Controls("UltraCheckEditor1"), UltraCheckEditor)
        _textEditor = CType(_form.Controls("UltraTextEditor1"), UltraTextEditor)
        _checkBox1 = CType(_form.Controls("CheckBox1"), CheckBox)
        _table = CType(_grid.DataSource, DataTable)
        _label = _form.Controls("UltraLabel1")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _form.Dispose()
    End Sub

    <Fact>
    Public Sub Opening_ListsThreeRowsAndShowsTheFirst()
        ' Only three rows are read; index 3 is the grid's new-row line, which the last test
        ' enters.
        Assert.Equal({"True Value", "False Value", "Another False Value"},
                     From i In Enumerable.Range(0, 3) Select CStr(_grid.Rows(i).Cells("TextColumn").Value))
        Assert.Equal(True, _checkEditor.CheckedValue)
        Assert.True(_checkBox1.Checked)
        Assert.Equal("True Value", _textEditor.Text)
        Assert.Equal("Clean", _label.Text)
    End Sub

    <Fact>
    Public Sub SelectingAGridRow_ShowsThatRowInTheEditors()
        ' Setting CurrentCell moves the grid's binding position to row 1, and the editors are
        ' expected to follow it.
        _grid.CurrentCell = _grid.Rows(1).Cells("TextColumn")
        Assert.Equal("False Value", _textEditor.Text)
        Assert.Equal(False, _checkEditor.CheckedValue)
        Assert.False(_checkBox1.Checked)
    End Sub

    <Fact>
    Public Sub TypingInTheTextEditor_CommitsTheCurrentRow()
        ' AppendText raises TextChanged and so ValueChanged; the edit is expected to reach the
        ' DataTable row at once, without focus leaving the editor.
        _textEditor.AppendText("!")
        Assert.Equal("True Value!", _table.Rows(0)("TextColumn"))
        Assert.Equal(DataRowState.Modified, _table.Rows(0).RowState)
        Assert.Equal("True Value!", _grid.Rows(0).Cells("TextColumn").Value)
        Assert.Equal("Dirty", _label.Text)
    End Sub

    <Fact>
    Public Sub TogglingTheCheckEditor_CommitsBitColumn()
        ' Setting CheckState goes through OnCheckStateChanged, which raises the stub's
        ' CheckedValueChanged event.
        _checkEditor.CheckState = CheckState.Unchecked
        Assert.Equal(False, _table.Rows(0)("BitColumn"))
        Assert.Equal(DataRowState.Modified, _table.Rows(0).RowState)
        Assert.Equal("Dirty", _label.Text)
    End Sub

    <Fact>
    Public Sub TogglingCheckBox1_ReachesBitColumnOnValidation()
        ' CheckBox1 is expected to write only on validation, unlike the check editor, so
        ' ValidateChildren runs before the table is read.
        _checkBox1.CheckState = CheckState.Unchecked
        _form.ValidateChildren()
        Assert.Equal(False, _table.Rows(0)("BitColumn"))
        Assert.Equal("Dirty", _label.Text)
    End Sub

    <Fact>
    Public Sub EnteringTheGridsNewRow_ShowsItsNullAsIndeterminate()
        ' Entering the new-row line is expected to give a row with no BitColumn value, which
        ' CheckedValue maps to Indeterminate.
        _grid.CurrentCell = _grid.Rows(3).Cells("BitColumn")
        Assert.Equal(CheckState.Indeterminate, _checkEditor.CheckState)
        Assert.Equal("", _textEditor.Text)
    End Sub

End Class
