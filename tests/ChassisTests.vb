''' <summary>
''' The main window's start, and the controls that fill and empty the chassis's slots.
''' </summary>
Public Class ChassisTests

    <Fact>
    Public Sub Start_ShowsMenusAndListsTheCataloguesModels()
        Using chassis As Form_Chassis = NewChassis()
            Assert.Equal({"File", "Tools", "Help"}, chassis.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
            Assert.Equal({"CM-2S-8D", "CM-2S-12D"}, ListedBlades(chassis))
            Assert.Equal("CM-2S-8D", chassis.blade_model.Text)
            Assert.Equal("PSU-1000W", chassis.psu_model.Text)
            ' The processor quantities run from 1 to the largest SOCKETS value in the sample
            ' BLADES table (2), and the memory quantities to its largest DIMM SLOTS value (12).
            Assert.Equal(2, chassis.blade_processor_quantity.Items.Count)
            Assert.Equal(12, chassis.blade_memory_quantity.Items.Count)
            ' Only bays 3 and 4 are offered, matching the psu3 and psu4 slot controls.
            Assert.Equal({3, 4}, chassis.psu_slot.Items.Cast(Of Integer))
        End Using
    End Sub

    <Fact>
    Public Sub AddModule_FitsTheChosenValuesIntoTheChosenSlot_AndRemoveEmptiesIt()
        Using chassis As Form_Chassis = NewChassis()
            FitBlade(chassis, 2, "CM-2S-12D", "CPU-DC-3.00", 2, "DIMM-4GB", 6, "MEZZ-FC-2P")
            Assert.Equal("CM-2S-12D", chassis.slot_blade_model(2))
            Assert.Equal("CPU-DC-3.00", chassis.slot_blade_processor(2))
            Assert.Equal(2, chassis.slot_blade_processor_quantity(2))
            Assert.Equal("DIMM-4GB", chassis.slot_blade_memory(2))
            Assert.Equal(6, chassis.slot_blade_memory_quantity(2))
            Assert.Equal("MEZZ-FC-2P", chassis.slot_blade_mezz(2))
            ' show_slot gives a filled slot its kind's picture and an empty one the "filler"
            ' picture, so only blade2 should change.
            Assert.True(LooksFilled(chassis.blade2))
            Assert.False(LooksFilled(chassis.blade1))

            ' Remove empties whichever slot blade_slot still holds, which is expected to be 2
            ' here.
            chassis.blade_remove.PerformClick()
            Assert.Null(chassis.slot_blade_model(2))
            Assert.False(LooksFilled(chassis.blade2))
        End Using
    End Sub

    <Fact>
    Public Sub BladeContextMenu_ActsOnTheClickedSlot()
        Using chassis As Form_Chassis = NewChassis()
            ' The click handler takes the slot number from the control's name ("blade5" gives 5)
            ' and opens the blade menu, whose items then act on that slot.
            ClickSlot(chassis.blade5)
            Assert.True(chassis.contextmenu_blade.Visible)
            ' The menu fits the values currently chosen in the configuration lists; their first
            ' entries were selected at load, so the model is CM-2S-8D.
            chassis.contextmenu_blade_add.PerformClick()
            Assert.Equal("CM-2S-8D", chassis.slot_blade_model(5))
            Assert.True(LooksFilled(chassis.blade5))

            ClickSlot(chassis.blade5)
            chassis.contextmenu_blade_remove.PerformClick()
            Assert.Null(chassis.slot_blade_model(5))
            Assert.False(LooksFilled(chassis.blade5))
        End Using
    End Sub

    <Fact>
    Public Sub AddHdds_FitsTheQuantityFromTheChosenSlotUpToSlot14_AndRemoveEmptiesAsMany()
        Using chassis As Form_Chassis = NewChassis()
            ' 12 + 5 − 1 = 16 is capped at 14, so slots 12 to 14 are filled. Skip(11) yields
            ' indexes 11 to 14, the first of which stays empty.
            chassis.hdd_slot.SelectedItem = 12
            chassis.hdd_quantity.SelectedItem = 5
            chassis.hdd_model.SelectedValue = "HDD-300GB-10K"
            chassis.hdd_add.PerformClick()
            Assert.Equal({Nothing, "HDD-300GB-10K", "HDD-300GB-10K", "HDD-300GB-10K"}, chassis.slot_hdd.Skip(11))
            Assert.Null(chassis.slot_hdd(11))
            Assert.True(LooksFilled(chassis.hdd14))

            ' A quantity of 1 empties slot 13 alone; Skip(12) covers slots 12 to 14.
            chassis.hdd_slot.SelectedItem = 13
            chassis.hdd_quantity.SelectedItem = 1
            chassis.hdd_remove.PerformClick()
            Assert.Equal({"HDD-300GB-10K", Nothing, "HDD-300GB-10K"}, chassis.slot_hdd.Skip(12))
            Assert.False(LooksFilled(chassis.hdd13))
        End Using
    End Sub

    <Fact>
    Public Sub HddContextMenu_FitsAndEmptiesTheClickedSlotAlone()
        Using chassis As Form_Chassis = NewChassis()
            ' The context menu ignores hdd_quantity, so this setting of 3 must still leave a
            ' single disk in slot 7.
            chassis.hdd_quantity.SelectedItem = 3
            ClickSlot(chassis.hdd7)
            chassis.contextmenu_hdd_add.PerformClick()
            ' The count runs over the whole array, including index 0, which nothing fills.
            Assert.Equal(1, chassis.slot_hdd.Count(Function(model) model IsNot Nothing))
            Assert.Equal("HDD-146GB-15K", chassis.slot_hdd(7))

            ClickSlot(chassis.hdd7)
            chassis.contextmenu_hdd_remove.PerformClick()
            Assert.Null(chassis.slot_hdd(7))
            Assert.False(LooksFilled(chassis.hdd7))
        End Using
    End Sub

    <Fact>
    Public Sub PowerSupplies_FitAndEmptyTheChosenOrClickedBay()
        Using chassis As Form_Chassis = NewChassis()
            chassis.psu_slot.SelectedItem = 4
            chassis.psu_model.SelectedValue = "PSU-600W"
            chassis.psu_add.PerformClick()
            Assert.Equal("PSU-600W", chassis.slot_psu(4))
            Assert.True(LooksFilled(chassis.psu4))

            ' The menu reuses psu_model's value, which is still PSU-600W from above.
            ClickSlot(chassis.psu3)
            chassis.contextmenu_psu_add.PerformClick()
            Assert.Equal("PSU-600W", chassis.slot_psu(3))

            ' psu_remove acts on psu_slot, which is still set to 4; slot 3 is emptied through its
            ' menu below.
            chassis.psu_remove.PerformClick()
            Assert.Null(chassis.slot_psu(4))
            Assert.False(LooksFilled(chassis.psu4))
            ClickSlot(chassis.psu3)
            chassis.contextmenu_psu_remove.PerformClick()
            Assert.Null(chassis.slot_psu(3))
        End Using
    End Sub

    <Fact>
    Public Sub AddRemove_FitsTheSwitchModuleAndStorageController_OrTakesThemOut()
        Using chassis As Form_Chassis = NewChassis()
            ' The storage model is left as loaded, so the first listed one (SCM-SAS) is fitted.
            chassis.switch_model.SelectedValue = "SWITCH-GBE-20P"
            chassis.io_add.PerformClick()
            chassis.add_storage.PerformClick()
            Assert.Equal("SWITCH-GBE-20P", chassis.slot_io(3))
            Assert.Equal("SCM-SAS", chassis.slot_io(4))
            Assert.True(LooksFilled(chassis.io3) AndAlso LooksFilled(chassis.io4))

            ' Each button toggles its slot, so a second click takes out the module fitted by the
            ' first.
            chassis.io_add.PerformClick()
            chassis.add_storage.PerformClick()
            Assert.Null(chassis.slot_io(3))
            Assert.Null(chassis.slot_io(4))
            Assert.False(LooksFilled(chassis.io3) OrElse LooksFilled(chassis.io4))
        End Using
    End Sub

    <Fact>
    Public Sub Clear_EmptiesEverySlotAndBlanksTheFigures()
        Using chassis As Form_Chassis = NewChassis()
            chassis.blade_slot.SelectedItem = 1
            chassis.blade_add.PerformClick()
            chassis.hdd_slot.SelectedItem = 1
            chassis.hdd_add.PerformClick()
            chassis.psu_slot.SelectedItem = 3
            chassis.psu_add.PerformClick()
            chassis.io_add.PerformClick()
            chassis.add_storage.PerformClick()
            chassis.calculate.PerformClick()

            ' Clear runs slots 1 to 14: modules in 1 to 6, disks in all, and supplies and I/O only
            ' in 3 and 4; then it blanks the figure labels.
            chassis.Clear.PerformClick()
            Assert.All(chassis.slot_blade_model.Concat(chassis.slot_hdd).Concat(chassis.slot_psu).Concat(chassis.slot_io), Sub(model) Assert.Null(model))
            Assert.False(LooksFilled(chassis.blade1) OrElse LooksFilled(chassis.hdd1) OrElse LooksFilled(chassis.psu3) OrElse LooksFilled(chassis.io3))
            Assert.Equal("", chassis.systempower.Text)
            Assert.Equal("", chassis.requirement.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AButtonWithNoSlotChosen_SaysSoAndChangesNothing()
        Using chassis As Form_Chassis = NewChassis()
            Dim told As String = Nothing
            ' chosen_slot shows a message box captioned "No slot chosen", which this handler
            ' records and closes.
            WhenModal(Sub(box)
                          told = box.Text
                          AllControls(box).OfType(Of Button).First().PerformClick()
                      End Sub)
            ' At start no disk slot is selected, so chosen_slot returns 0 and hdd_add leaves
            ' before fitting anything.
            chassis.hdd_add.PerformClick()
            Assert.Equal("No slot chosen", told)
            Assert.All(chassis.slot_hdd, Sub(model) Assert.Null(model))
        End Using
    End Sub

End Class
