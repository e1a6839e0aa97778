''' <summary>
''' The main window's menus, and the hardware catalogue editor that Tools > Configure Hardware opens.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub FileExit_ClosesTheProgram()
        Using chassis As Form_Chassis = NewChassis()
            chassis.menu_file_exit.PerformClick()
            Assert.True(chassis.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub HelpToolTips_TurnsTheToolTipsOffAndOnAgain()
        Using chassis As Form_Chassis = NewChassis()
            Dim tips() As ToolTip = {chassis.tool_tip_blade, chassis.tool_tip_hdd, chassis.tool_tip_io, chassis.tool_tip_psu, chassis.tool_tip_export}
            chassis.menu_help_tips.PerformClick()
            Assert.Equal("Tool Tips: Off", chassis.menu_help_tips.Text)
            Assert.All(tips, Sub(tip) Assert.False(tip.Active))

            chassis.menu_help_tips.PerformClick()
            Assert.Equal("Tool Tips: On", chassis.menu_help_tips.Text)
            Assert.All(tips, Sub(tip) Assert.True(tip.Active))
        End Using
    End Sub

    ' Opens the editor from the main window, edits its blades as a user would in its grid, and closes it
    ' through File > Close Editor, answering its question with answer.
    Private Sub EditBlades(ByVal chassis As Form_Chassis, ByVal answer As String)
        Dim opened As Form = Nothing, owner As Form = Nothing, bladesShown As Integer
        WhenModal(Sub(editor)
                      opened = editor
                      owner = editor.Owner
                      bladesShown = CType(editor, Form_Hardware).DataGridView_blade.Rows.Cast(Of DataGridViewRow).Count(Function(row) Not row.IsNewRow)
                      Dim blades As hardwareDataSet.BLADESDataTable = CType(editor, Form_Hardware).HardwareDataSet.BLADES
                      blades.FindByMODEL("CM-2S-8D")._POWER__W_ = 95
                      blades.FindByMODEL("CM-2S-12D").Delete()
                      blades.AddBLADESRow("CM-4S-16D", 4, "16", "2", 150)
                      WhenModalClick(answer)
                      CType(editor, Form_Hardware).ExitHardwareConfigToolStripMenuItem.PerformClick()
                  End Sub)
        chassis.menu_tools_config.PerformClick()
        Assert.IsType(Of Form_Hardware)(opened)
        Assert.Same(chassis, owner)
        Assert.Equal(2, bladesShown)
    End Sub

    <Fact>
    Public Sub ConfigureHardware_SavesTheEditedAddedAndDeletedBlades_AndTheMainWindowListsThem()
        Using chassis As Form_Chassis = NewChassis()
            EditBlades(chassis, "Yes")

            Dim catalogue As New clsDatabase
            Assert.Equal(95, CInt(catalogue.getBlade("CM-2S-8D")("POWER (W)")))
            Assert.Null(catalogue.getBlade("CM-2S-12D"))
            Assert.Equal(150, CInt(catalogue.getBlade("CM-4S-16D")("POWER (W)")))
            catalogue.dbClose()
            Assert.Equal({"CM-2S-8D", "CM-4S-16D"}, chassis.blade_model.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("MODEL"))))
            Assert.Equal(4, chassis.blade_processor_quantity.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ConfigureHardware_NotSaved_LeavesTheCatalogueAsItWas()
        Using chassis As Form_Chassis = NewChassis()
            EditBlades(chassis, "No")

            Dim catalogue As New clsDatabase
            Assert.Equal(90, CInt(catalogue.getBlade("CM-2S-8D")("POWER (W)")))
            Assert.NotNull(catalogue.getBlade("CM-2S-12D"))
            Assert.Null(catalogue.getBlade("CM-4S-16D"))
            catalogue.dbClose()
        End Using
    End Sub

End Class
