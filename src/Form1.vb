''' <summary>
''' A form loads three rows into an in-memory table, binds them to a grid, two check boxes and a
''' text editor, and shows in a label whether the table holds uncommitted changes. Load builds and
''' accepts the rows, binds the controls, then sets the loaded flag. After that, each edit handler
''' commits the current row's edit through the binding manager and refreshes the label.
''' </summary>
Public Class Form1

    Private _DtData As New DataTable
    ''' <summary>
    ''' Stays False until binding finishes, so change events raised while bindings attach don't
    ''' commit edits or update the label.
    ''' </summary>
    Private _dataLoaded As Boolean = False

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BuildData()
        Me.BindData()
        _dataLoaded = True
        Me.CheckStatus()
    End Sub

    Private Sub BuildData()

        Dim col1 As New DataColumn("BitColumn", GetType(Boolean))
        Dim col2 As New DataColumn("TextColumn", GetType(String))

        _DtData.Columns.Add(col1)
        _DtData.Columns.Add(col2)

        Dim row1 As DataRow, row2 As DataRow, row3 As DataRow
        row1 = _DtData.NewRow
        ' The Boolean column converts the integers 1 and 0 to True and False.
        row1.Item("BitColumn") = 1
        row1.Item("TextColumn") = "True Value"

        row2 = _DtData.NewRow
        row2.Item("BitColumn") = 0
        row2.Item("TextColumn") = "False Value"

        row3 = _DtData.NewRow
        row3.Item("BitColumn") = 0
        row3.Item("TextColumn") = "Another False Value"

        _DtData.Rows.Add(row1)
        _DtData.Rows.Add(row2)
        _DtData.Rows.Add(row3)

        ' Marks every row Unchanged, so GetChanges starts out returning Nothing and the first
        ' status reads "Clean".
        _DtData.AcceptChanges()
    End Sub

    Private Sub BindData()
        Me.UltraGrid1.DataSource = _DtData

        Dim checkBinding As New Binding("CheckedValue", _DtData, "BitColumn")
        Dim checkBoxBinding As New Binding("Checked", _DtData, "BitColumn")
        Dim textBinding As New Binding("Text", _DtData, "TextColumn")
        ' OnPropertyChanged writes each keystroke or toggle to the row at once instead of waiting
        ' for validation.
        textBinding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        checkBinding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        ' Lets the grid's new row hand DBNull to the Boolean Checked property without throwing.
        checkBoxBinding.FormattingEnabled = True

        Me.UltraCheckEditor1.DataBindings.Add(checkBinding)
        Me.CheckBox1.DataBindings.Add(checkBoxBinding)
        Me.UltraTextEditor1.DataBindings.Add(textBinding)

    End Sub

    Private Sub UltraCheckEditor1_CheckedValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraCheckEditor1.CheckedValueChanged
        If _dataLoaded Then
            ' Ends the pending row edit so its RowState becomes Modified and GetChanges can see
            ' it.
            Me.BindingContext(_DtData).EndCurrentEdit()
            Me.CheckStatus()
        End If
    End Sub

    Private Sub UltraTextEditor1_ValueChanged(sender As Object, e As EventArgs) Handles UltraTextEditor1.ValueChanged
        If _dataLoaded Then
            Me.BindingContext(_DtData).EndCurrentEdit()
            Me.CheckStatus()
        End If
    End Sub

    Private Sub CheckBox1_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckStateChanged
        If _dataLoaded Then
            Me.BindingContext(_DtData).EndCurrentEdit()
            Me.CheckStatus()
        End If
        ' Runs whether or not loading has finished, so it also fires during binding.
        Me.CheckStatus2()
    End Sub

    Private Sub CheckStatus2()
        If _DtData IsNot Nothing Then
            Dim drView As DataRowView = CType(Me.BindingContext(_DtData).Current, DataRowView)
            Beep()

        End If
    End Sub

    Private Sub CheckStatus()
        If _DtData IsNot Nothing Then

            ' For example, editing the second row's text yields a one-row change table and the
            ' label reads "Dirty".
            Dim dtChanges As DataTable = _DtData.GetChanges
            If dtChanges IsNot Nothing Then

                If dtChanges.Rows.Count > 0 Then
                    Me.UltraLabel1.Text = "Dirty"
                Else
                    Me.UltraLabel1.Text = "clean"
                End If

            Else
                Me.UltraLabel1.Text = "Clean"

            End If

        End If
    End Sub

End Class
