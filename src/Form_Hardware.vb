Public Class Form_Hardware

    Private Sub hardware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'fill in all the tables
        Me.POWER_SUPPLYTableAdapter.Fill(Me.HardwareDataSet.POWER_SUPPLY)
        Me.HBA_MODULESTableAdapter.Fill(Me.HardwareDataSet.HBA_MODULES)
        Me.MEMORYTableAdapter.Fill(Me.HardwareDataSet.MEMORY)
        Me.PROCESSORSTableAdapter.Fill(Me.HardwareDataSet.PROCESSORS)
        Me.HARD_DISKSTableAdapter.Fill(Me.HardwareDataSet.HARD_DISKS)
        Me.BLADESTableAdapter.Fill(Me.HardwareDataSet.BLADES)

        'under Mono a grid bound before its table is filled shows only the row it began for a new entry:
        'drop that row and bind the grid again, so that it shows the table's rows
        For Each grid As DataGridView In New DataGridView() {DataGridView_blade, DataGridView_hdd, DataGridView_processors, DataGridView_memory, DataGridView_io, DataGridView_hba, DataGridView_psu}
            Dim rows As BindingSource = CType(grid.DataSource, BindingSource)
            rows.CancelEdit()
            grid.DataSource = Nothing
            grid.DataSource = rows
        Next

    End Sub

    Private Sub ExitHardwareConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitHardwareConfigToolStripMenuItem.Click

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
                ' Only blade and disk rows are written. Blades go first, so a blade failure skips
                ' the disks.
                function_update_bladetable()
                function_update_hddtable()

                ' Update worked on a copy from GetChanges, so the form's own rows stay modified
                ' until they are accepted here.
                HardwareDataSet.AcceptChanges()
                Me.Close()
            Catch ex As Exception

                ' Any failure from either update drops every unsaved edit in memory, even blade
                ' rows already written, and the form still closes.
                HardwareDataSet.RejectChanges()
                Me.Close()
            End Try

        Else
            Me.Close()
        End If
    End Sub

    Private Sub function_update_bladetable()
        'commit changes to the database
        Me.BLADESTableAdapter.Connection.Open()
        Me.BLADESTableAdapter.Update(CType(Me.HardwareDataSet.GetChanges(), hardwareDataSet))
        Me.BLADESTableAdapter.Connection.Close()

    End Sub

    Private Sub function_update_hddtable()

        'update the hard disks database table
        Me.HARD_DISKSTableAdapter.Connection.Open()
        Me.HARD_DISKSTableAdapter.Update(CType(Me.HardwareDataSet.GetChanges(), hardwareDataSet))
        Me.HARD_DISKSTableAdapter.Connection.Close()

    End Sub


End Class
