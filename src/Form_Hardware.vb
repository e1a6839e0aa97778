Public Class Form_Hardware

    Private grids() As DataGridView

    Private Sub hardware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'under Mono a grid that is bound while its table fills shows only the row it began for a new entry,
        'and Tab in that row fails: fill the tables with the grids unbound
        grids = New DataGridView() {DataGridView_blade, DataGridView_hdd, DataGridView_processors, DataGridView_memory, DataGridView_io, DataGridView_hba, DataGridView_psu}
        Dim sources() As Object = Array.ConvertAll(grids, Function(grid) grid.DataSource)
        For Each grid As DataGridView In grids
            grid.DataSource = Nothing
        Next

        'fill in all the tables
        Me.POWER_SUPPLYTableAdapter.Fill(Me.HardwareDataSet.POWER_SUPPLY)
        Me.HBA_MODULESTableAdapter.Fill(Me.HardwareDataSet.HBA_MODULES)
        Me.MEMORYTableAdapter.Fill(Me.HardwareDataSet.MEMORY)
        Me.PROCESSORSTableAdapter.Fill(Me.HardwareDataSet.PROCESSORS)
        Me.HARD_DISKSTableAdapter.Fill(Me.HardwareDataSet.HARD_DISKS)
        Me.BLADESTableAdapter.Fill(Me.HardwareDataSet.BLADES)
        Me.ETHERNETTableAdapter.Fill(Me.HardwareDataSet.ETHERNET)

        For i As Integer = 0 To grids.Length - 1
            grids(i).DataSource = sources(i)
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                AddHandler grids(i).CellEnter, AddressOf grid_CellEnter
                AddHandler grids(i).MouseDown, AddressOf grid_MouseDown
                AddHandler grids(i).Leave, AddressOf grid_Leave
            End If
        Next

    End Sub

    Private Sub ExitHardwareConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitHardwareConfigToolStripMenuItem.Click

        'end a row begun for Mono's new-row fault (below), so that its changes count, and show its message first
        Array.ForEach(grids, Sub(grid) grid_Leave(grid, e))
        Application.DoEvents()

        'prompt to save the data if it's already been edited        
        If clsDatabase.function_null(HardwareDataSet.GetChanges(), 0, False) = 0 Then
            Me.Close()
            Exit Sub
        End If

        Dim msg As DialogResult = MessageBox.Show("Do you wish to save your changes?", _
                                     "SAVE DATE?", MessageBoxButtons.YesNo, _
                                     MessageBoxIcon.Question)
        If msg = Windows.Forms.DialogResult.Yes Then
            'edit the database
            Try
                ' Every page's rows are written, blades first, and each row is accepted once it is
                ' written, so a failure leaves only the edits not yet written.
                function_update_bladetable()
                function_update_hddtable()
                For Each adapter As hardwareDataSetTableAdapters.TableAdapterBase In New hardwareDataSetTableAdapters.TableAdapterBase() _
                        {PROCESSORSTableAdapter, MEMORYTableAdapter, ETHERNETTableAdapter, HBA_MODULESTableAdapter, POWER_SUPPLYTableAdapter}
                    adapter.Update(HardwareDataSet)
                Next

                HardwareDataSet.AcceptChanges()
                Me.Close()
            Catch ex As Exception

                ' A failure is shown, and the editor stays open with the edits not yet written.
                MessageBox.Show(ex.Message, "SAVE FAILED", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else
            Me.Close()
        End If
    End Sub

    Private Sub function_update_bladetable()
        'commit changes to the database
        Me.BLADESTableAdapter.Connection.Open()
        Try
            Me.BLADESTableAdapter.Update(Me.HardwareDataSet)
        Finally
            Me.BLADESTableAdapter.Connection.Close()
        End Try

    End Sub

    Private Sub function_update_hddtable()

        'update the hard disks database table
        Me.HARD_DISKSTableAdapter.Connection.Open()
        Try
            Me.HARD_DISKSTableAdapter.Update(Me.HardwareDataSet)
        Finally
            Me.HARD_DISKSTableAdapter.Connection.Close()
        End Try

    End Sub

    'Mono's DataGridView begins two rows when a user enters a grid's new (*) row, and commits the first
    'with no MODEL, which ends the program (mono/mono#12017). Under Mono the form begins that row itself
    'through the grid's BindingSource instead, with the grid's own new row off until the row is left.
    Private Sub grid_CellEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        Dim rows As BindingSource = CType(grid.DataSource, BindingSource)
        If e.RowIndex <> grid.NewRowIndex OrElse grid.Rows.Count <= rows.Count Then Exit Sub
        grid.AllowUserToAddRows = False
        rows.AddNew()
        grid.CurrentCell = grid(e.ColumnIndex, grid.Rows.Count - 1)
    End Sub

    'a mouse-down on another row leaves the row begun above
    Private Sub grid_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        If grid.HitTest(e.X, e.Y).RowIndex <> grid.Rows.Count - 1 Then grid_Leave(grid, e)
    End Sub

    'ends the row begun above: kept with a new MODEL, dropped without one or with one that the table holds
    Private Sub grid_Leave(ByVal sender As Object, ByVal e As EventArgs)
        Dim grid As DataGridView = CType(sender, DataGridView)
        If grid.AllowUserToAddRows Then Exit Sub
        Dim rows As BindingSource = CType(grid.DataSource, BindingSource)
        grid.EndEdit()
        Try
            If CType(rows.Current, DataRowView)("MODEL").ToString() = "" Then rows.CancelEdit() Else rows.EndEdit()
        Catch ex As ConstraintException
            'on .NET the grid's own commit shows this message and goes on. The message waits until the click or key
            'that left the row is done, as Mono loses the next click if it comes up in the middle of one; after it the
            'form takes no typing until its control has the focus again
            rows.CancelEdit()
            BeginInvoke(New Action(Sub()
                                       MessageBox.Show(Me, ex.Message)
                                       ActiveControl.Focus()
                                   End Sub))
        End Try
        'Mono shows a committed row twice until the grid's rows are read again
        grid.AllowUserToAddRows = True
        rows.ResetBindings(False)
    End Sub

    'Mono's grid also commits the row begun above when Up, Page Up, Ctrl+Home, or Shift+Tab in its first
    'column moves the current cell off it, and nothing catches a blank or repeated MODEL there: these keys
    'end the row first, as a click on another row does
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Dim grid As DataGridView = Array.Find(grids, Function(g) g.ContainsFocus)
        Dim key As Keys = keyData And Keys.KeyCode
        If grid IsNot Nothing AndAlso (key = Keys.Up OrElse key = Keys.PageUp OrElse keyData = (Keys.Control Or Keys.Home) OrElse _
                (keyData = (Keys.Shift Or Keys.Tab) AndAlso grid.CurrentCellAddress.X = 0)) Then grid_Leave(grid, EventArgs.Empty)
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

End Class
