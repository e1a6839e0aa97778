''' <summary>
''' The main window's menus, and the hardware catalogue editor that Tools > Configure Hardware opens.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub FileExit_ClosesTheProgram()
        Using chassis As Form_Chassis = NewChassis()
            ' A form opened with Show is disposed when it closes, so IsDisposed tells that Exit
            ' closed the main window and did not just hide it.
            chassis.menu_file_exit.PerformClick()
            Assert.True(chassis.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub HelpToolTips_TurnsTheToolTipsOffAndOnAgain()
        Using chassis As Form_Chassis = NewChassis()
            ' The one menu item switches all five of these tool tips together, so each one is
            ' checked after each click.
            Dim tips() As ToolTip = {chassis.tool_tip_blade, chassis.tool_tip_hdd, chassis.tool_tip_io, chassis.tool_tip_psu, chassis.tool_tip_export}
            ' The menu text names the state after the click: the first click turns the tips off
            ' and the second turns them back on.
            chassis.menu_help_tips.PerformClick()
            Assert.Equal("Tool Tips: Off", chassis.menu_help_tips.Text)
            Assert.All(tips, Sub(tip) Assert.False(tip.Active))

            chassis.menu_help_tips.PerformClick()
            Assert.Equal("Tool Tips: On", chassis.menu_help_tips.Text)
            Assert.All(tips, Sub(tip) Assert.True(tip.Active))
        End Using
    End Sub

    ' Opens the editor from the main window, edits its blades and disks in its grids as a user would, sets
    ' the first model's POWER (W) to 1 on each other page, and closes it through File > Close Editor,
    ' answering its question with answer. The new blade row gets the cells given, and is left by a click
    ' on the first row; the new disk row is still open at the close.
    ' On the way it reads what the grids show: the blades, the I/O modules, and PSU-1000W's MAX POWER (W).
    Private Sub EditCatalogue(ByVal chassis As Form_Chassis, ByVal answer As String, ByVal ParamArray newBlade() As String)
        ' These are filled inside the callback because PerformClick does not return until the
        ' modal editor closes, and they are checked only after that.
        Dim opened As Form = Nothing, owner As Form = Nothing, bladesShown, ioShown As Integer, psuMaxShown As Object = Nothing
        ' This must be armed before the menu click, because the timer ticks inside the editor's
        ' own message loop while ShowDialog blocks.
        WhenModal(Sub(modal)
                      Dim editor As Form_Hardware = CType(modal, Form_Hardware)
                      opened = editor
                      owner = editor.Owner
                      ' The grid's new (*) row is not counted, so the sample catalogue's two
                      ' blades give 2.
                      bladesShown = editor.DataGridView_blade.Rows.Cast(Of DataGridViewRow).Count(Function(row) Not row.IsNewRow)
                      ioShown = editor.HardwareDataSet.ETHERNET.Count
                      Dim psu As DataGridView = editor.DataGridView_psu
                      ' Finding the column by header text does not depend on column order, and
                      ' Single throws if that header is missing or repeated.
                      Dim maxPower As DataGridViewColumn = psu.Columns.Cast(Of DataGridViewColumn).Single(Function(column) column.HeaderText = "MAX POWER (W)")
                      ' FormattedValue is the text the cell shows, so the check below compares the
                      ' string "1000", not a number.
                      psuMaxShown = psu.Rows.Cast(Of DataGridViewRow).Single(Function(row) CStr(row.Cells(0).Value) = "PSU-1000W").Cells(maxPower.Index).FormattedValue
                      Dim blades As hardwareDataSet.BLADESDataTable = editor.HardwareDataSet.BLADES
                      ' Edits go straight into the data set, not through the grid. The sample
                      ' value is 90, and the unsaved test still reads 90.
                      blades.FindByMODEL("CM-2S-8D")._POWER__W_ = 95
                      ' Delete only marks the row as deleted, so it leaves the database only if
                      ' the user chooses to save.
                      blades.FindByMODEL("CM-2S-12D").Delete()
                      For Each table As DataTable In {editor.HardwareDataSet.PROCESSORS, editor.HardwareDataSet.MEMORY, editor.HardwareDataSet.ETHERNET, editor.HardwareDataSet.HBA_MODULES, editor.HardwareDataSet.POWER_SUPPLY}
                          ' The save test reads back 1 for one named model in each of these
                          ' tables, so row 0 must hold that model.
                          table.Rows(0)("POWER (W)") = 1
                      Next
                      TypeNewRow(editor.DataGridView_blade, newBlade)
                      ' Clicking another row leaves the new row, which adds it to the table, or
                      ' drops it when MODEL is empty.
                      ClickCell(editor.DataGridView_blade, 0, 0)
                      ' The disk grid must be on show, since ClickCell aims at the display
                      ' rectangle of a cell.
                      editor.TabControl1.SelectedTab = editor.page_hdd
                      ' This row is still being edited at the close, so saving must also take a
                      ' pending edit.
                      TypeNewRow(editor.DataGridView_hdd, "MODEL", "HDD-600GB-10K", "POWER (W)", "18")
                      ' Armed before the close click, because the save question is modal and
                      ' blocks that click.
                      WhenModalClick(answer)
                      editor.ExitHardwareConfigToolStripMenuItem.PerformClick()
                  End Sub)
        chassis.menu_tools_config.PerformClick()
        Assert.IsType(Of Form_Hardware)(opened)
        Assert.Same(chassis, owner)
        Assert.Equal(2, bladesShown)
        Assert.Equal(2, ioShown)
        Assert.Equal("1000", psuMaxShown)
    End Sub

    <Fact>
    Public Sub ConfigureHardware_SavesTheEditedAddedAndDeletedModels_AndTheMainWindowListsThem()
        Using chassis As Form_Chassis = NewChassis()
            ' The new blade is given as field, value pairs, the same way TypeNewRow takes them.
            EditCatalogue(chassis, "Yes", "MODEL", "CM-4S-16D", "SOCKETS", "4", "DIMM SLOTS", "16", "EXPANSION SLOTS", "2", "POWER (W)", "150")

            Dim catalogue As New clsDatabase
            Assert.Equal(95, CInt(catalogue.getBlade("CM-2S-8D")("POWER (W)")))
            Assert.Null(catalogue.getBlade("CM-2S-12D"))
            Assert.Equal({4, 150}, {CInt(catalogue.getBlade("CM-4S-16D")("SOCKETS")), CInt(catalogue.getBlade("CM-4S-16D")("POWER (W)"))})
            Assert.Equal(18, CInt(catalogue.getHdd("HDD-600GB-10K")("POWER (W)")))
            Assert.Equal({1, 1, 1, 1, 1}, {catalogue.getProcessor("CPU-QC-2.33"), catalogue.getMemory("DIMM-2GB"), catalogue.getEthernet("SWITCH-GBE-10P"), catalogue.getExpansion("MEZZ-GBE-2P"), catalogue.getPSU("PSU-1000W")}.Select(Function(row) CInt(row("POWER (W)"))))
            catalogue.dbClose()
            ' The main window reloads its list after the editor closes: CM-2S-12D is gone and
            ' CM-4S-16D is added.
            Assert.Equal({"CM-2S-8D", "CM-4S-16D"}, ListedBlades(chassis))
            Assert.Equal(4, chassis.blade_processor_quantity.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ConfigureHardware_DropsANewRowLeftWithNoModel()
        Using chassis As Form_Chassis = NewChassis()
            ' The new row has a power but no model, so only CM-2S-8D is listed, since CM-2S-12D
            ' was deleted.
            EditCatalogue(chassis, "Yes", "POWER (W)", "150")

            Assert.Equal({"CM-2S-8D"}, ListedBlades(chassis))
        End Using
    End Sub

    <Fact>
    Public Sub ConfigureHardware_NotSaved_LeavesTheCatalogueAsItWas()
        Using chassis As Form_Chassis = NewChassis()
            ' Answering No must write nothing: not the edit, the delete, the added blade or the
            ' disk still being edited.
            EditCatalogue(chassis, "No", "MODEL", "CM-4S-16D", "POWER (W)", "150")

            Dim catalogue As New clsDatabase
            Assert.Equal(90, CInt(catalogue.getBlade("CM-2S-8D")("POWER (W)")))
            Assert.NotNull(catalogue.getBlade("CM-2S-12D"))
            Assert.Null(catalogue.getBlade("CM-4S-16D"))
            Assert.Null(catalogue.getHdd("HDD-600GB-10K"))
            catalogue.dbClose()
        End Using
    End Sub

    <Fact>
    Public Sub ConfigureHardware_ASaveThatFails_IsTold_AndTheEditorStaysOpenWithTheEditsNotYetWritten()
        Using chassis As Form_Chassis = NewChassis()
            Dim told As String = Nothing, stillOpen As Boolean, states() As DataRowState = Nothing
            WhenModal(Sub(modal)
                          Dim editor As Form_Hardware = CType(modal, Form_Hardware)
                          Dim catalogue As hardwareDataSet = editor.HardwareDataSet
                          ' another user saves the disk model that this one adds, after the editor read the disks
                          Dim other As New hardwareDataSet
                          other.HARD_DISKS.Rows.Add("HDD-600GB-10K", 20)
                          ' The disk is written straight to the database through the editor's own
                          ' adapter, so the editor's added row with the same model clashes when it
                          ' is saved.
                          editor.HARD_DISKSTableAdapter.Update(other)
                          ' Values go in by column position: MODEL, SOCKETS, DIMM SLOTS, EXPANSION
                          ' SLOTS, POWER (W).
                          Dim blade As DataRow = catalogue.BLADES.Rows.Add("CM-4S-16D", 4, "16", "2", 150)
                          Dim disk As DataRow = catalogue.HARD_DISKS.Rows.Add("HDD-600GB-10K", 18)
                          catalogue.MEMORY.FindByMODEL("DIMM-2GB")("POWER (W)") = 6
                          ' Each nested WhenModal is armed before the click that opens its window,
                          ' giving the order question, then failure message, then the editor on
                          ' top again.
                          WhenModal(Sub(question)
                                        WhenModal(Sub(message)
                                                      told = message.Text
                                                      ' This last answer ignores its window, because the
                                                      ' topmost modal is the editor again once the message
                                                      ' is gone.
                                                      WhenModal(Sub()
                                                                    stillOpen = editor.Visible
                                                                    ' The blade row is Unchanged because it was written,
                                                                    ' while the clashing disk and the memory edit stay
                                                                    ' pending.
                                                                    states = {blade.RowState, disk.RowState, catalogue.MEMORY.FindByMODEL("DIMM-2GB").RowState}
                                                                    ' The second close is answered No, so the pending
                                                                    ' memory edit is never written and the database
                                                                    ' keeps 5.
                                                                    WhenModalClick("No")
                                                                    editor.ExitHardwareConfigToolStripMenuItem.PerformClick()
                                                                End Sub)
                                                      ClickButton(message, "OK")
                                                  End Sub)
                                        ClickButton(question, "Yes")
                                    End Sub)
                          ' The first close asks the save question, which is answered Yes and then
                          ' fails.
                          editor.ExitHardwareConfigToolStripMenuItem.PerformClick()
                      End Sub)
            chassis.menu_tools_config.PerformClick()

            Assert.Equal("SAVE FAILED", told)
            Assert.True(stillOpen)
            Assert.Equal({DataRowState.Unchanged, DataRowState.Added, DataRowState.Modified}, states)
            Dim written As New clsDatabase
            Assert.NotNull(written.getBlade("CM-4S-16D"))
            Assert.Equal(5, CInt(written.getMemory("DIMM-2GB")("POWER (W)")))
            written.dbClose()
        End Using
    End Sub

    <Fact>
    Public Sub ConfigureHardware_DownOntoTheNewRowAndUpAgain_AddsNothing_AndAnEditStillSaves()
        Using chassis As Form_Chassis = NewChassis()
            WhenModal(Sub(modal)
                          Dim editor As Form_Hardware = CType(modal, Form_Hardware)
                          editor.HardwareDataSet.BLADES.FindByMODEL("CM-2S-8D")._POWER__W_ = 95
                          ClickCell(editor.DataGridView_blade, 0, 0)
                          ' Down, Down reaches the new (*) row from row 0, and Up leaves it again
                          ' without anything typed.
                          For Each key As Keys In {Keys.Down, Keys.Down, Keys.Up}
                              PressKey(editor.DataGridView_blade, key)
                          Next
                          WhenModalClick("Yes")
                          editor.ExitHardwareConfigToolStripMenuItem.PerformClick()
                      End Sub)
            chassis.menu_tools_config.PerformClick()

            Dim catalogue As New clsDatabase
            Assert.Equal(95, CInt(catalogue.getBlade("CM-2S-8D")("POWER (W)")))
            catalogue.dbClose()
            ' Leaving the empty new row adds no model, and the earlier edit still saves as 95.
            Assert.Equal({"CM-2S-8D", "CM-2S-12D"}, ListedBlades(chassis))
        End Using
    End Sub

    <Fact>
    Public Sub ConfigureHardware_ANewRowRepeatingAModel_IsToldAndDropped_AndTheEditorGoesOn()
        Using chassis As Form_Chassis = NewChassis()
            Dim told As Boolean
            WhenModal(Sub(modal)
                          Dim editor As Form_Hardware = CType(modal, Form_Hardware)
                          TypeNewRow(editor.DataGridView_blade, "MODEL", "CM-2S-8D", "SOCKETS", "4")
                          WhenModal(Sub(message)
                                        ' The duplicate is reported in a window of its own, so any
                                        ' modal other than the editor counts as being told.
                                        told = message IsNot editor
                                        WhenModal(Sub()
                                                      TypeNewRow(editor.DataGridView_blade, "MODEL", "CM-4S-16D", "POWER (W)", "150")
                                                      WhenModalClick("Yes")
                                                      editor.ExitHardwareConfigToolStripMenuItem.PerformClick()
                                                  End Sub)
                                        ClickButton(message, "OK")
                                    End Sub)
                          ' Leaving the new row commits it, and the repeated model raises the
                          ' message armed just above.
                          ClickCell(editor.DataGridView_blade, 0, 0)
                      End Sub)
            chassis.menu_tools_config.PerformClick()

            Assert.True(told)
            ' The duplicate row is dropped, CM-2S-12D is kept, and the later row is added, giving
            ' three models.
            Assert.Equal({"CM-2S-8D", "CM-2S-12D", "CM-4S-16D"}, ListedBlades(chassis))
        End Using
    End Sub

End Class
