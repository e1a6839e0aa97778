''' <summary>
''' Calculate and Export, on the sample catalogue; each expected figure is summed by hand from
''' src/hardware.sql. The chassis itself draws 240 W for its fans and 30 W for its management module.
''' </summary>
Public Class CalculationTests

    ' 90 + 150 (two processors) + 4 x 5 + 8 = 268 W, and 110 + 65 (one processor) + 6 x 7 + 10 = 227 W
    Private Sub FitTwoBlades(ByVal chassis As Form_Chassis)
        ' Slot 1 has two processors, so its processor is read from the "POWER (W) 2" column; slot
        ' 2 has one, so its processor is read from "POWER (W)".
        FitBlade(chassis, 1, "CM-2S-8D", "CPU-QC-2.33", 2, "DIMM-2GB", 4, "MEZZ-GBE-2P")
        FitBlade(chassis, 2, "CM-2S-12D", "CPU-DC-3.00", 1, "DIMM-4GB", 6, "MEZZ-FC-2P")
    End Sub

    ''' <summary>
    ''' Fills bays from 3 upwards: one bay fills 3, two fill 3 and 4, and zero runs no pass, since 3
    ''' To 2 is empty.
    ''' </summary>
    Private Sub FitPowerSupplies(ByVal chassis As Form_Chassis, ByVal model As String, ByVal bays As Integer)
        ' Set before the clicks, because psu_add reads psu_model's value at the moment it is
        ' clicked.
        chassis.psu_model.SelectedValue = model
        For bay As Integer = 3 To 2 + bays
            chassis.psu_slot.SelectedItem = bay
            chassis.psu_add.PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub Calculate_ShowsTheChassissFigures()
        Using chassis As Form_Chassis = NewChassis()
            FitTwoBlades(chassis)
            chassis.hdd_slot.SelectedItem = 1
            chassis.hdd_quantity.SelectedItem = 3
            chassis.hdd_add.PerformClick()
            ' On empty slots these buttons fit the model listed in switch_model and storage_model;
            ' a second click would take the module out again.
            chassis.io_add.PerformClick()
            chassis.add_storage.PerformClick()
            FitPowerSupplies(chassis, "PSU-1000W", 2)

            chassis.calculate.PerformClick()
            ' 270 + 268 + 227 + 3 x 15 (disks) + 40 (switch) + 30 (storage)
            Assert.Equal("880", chassis.systempower.Text)
            ' 880 × 3.412 = 3002.56, which rounds to 3003.
            Assert.Equal("3003", chassis.systembtu.Text)
            Assert.Equal("2000", chassis.systemmaxpower.Text)
            ' Ceiling(880 / 1000) = 1 supply needed, plus one for redundancy is 2; two fitted is
            ' more than 1, so the verdict is "with redundancy".
            Assert.Equal("1", chassis.pd1size.Text)
            Assert.Equal("2", chassis.redundancy.Text)
            Assert.Contains("with redundancy", chassis.requirement.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_WithNothingFitted_ShowsTheChassissOwnPower()
        Using chassis As Form_Chassis = NewChassis()
            chassis.calculate.PerformClick()
            Assert.Equal("270", chassis.systempower.Text)
            ' With no supply fitted, nothing is summed into the supplied power.
            Assert.Equal("0", chassis.systemmaxpower.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(1, "453")>
    <InlineData(2, "523")>
    Public Sub Calculate_CountsOneProcessorsPowerOrTheColumnForTwo(ByVal processors As Integer, ByVal inputPower As String)
        Using chassis As Form_Chassis = NewChassis()
            ' 270 + 90 + (80 or 150) + 1 x 5 (memory) + 8 (mezzanine)
            FitBlade(chassis, 3, "CM-2S-8D", "CPU-QC-2.33", processors, "DIMM-2GB", 1, "MEZZ-GBE-2P")
            ' 270 + 90 + 80 + 5 + 8 = 453 with one processor; reading the two-processor column
            ' instead (150) gives 523.
            chassis.calculate.PerformClick()
            Assert.Equal(inputPower, chassis.systempower.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_RoundsThePowerSuppliesNeededUp()
        Using chassis As Form_Chassis = NewChassis()
            FitTwoBlades(chassis)
            ' No supply is fitted, so the supply power comes from the model chosen in the list:
            ' 765 / 600 = 1.275, which rounds up to 2, and 3 with redundancy.
            chassis.psu_model.SelectedValue = "PSU-600W"
            chassis.calculate.PerformClick()
            ' 765 W over 600 W supplies
            Assert.Equal("765", chassis.systempower.Text)
            Assert.Equal("2", chassis.pd1size.Text)
            Assert.Equal("3", chassis.redundancy.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(2, "cover the input power with redundancy")>
    <InlineData(1, "cover the input power, without redundancy")>
    <InlineData(0, "do not cover the input power")>
    Public Sub Calculate_SaysWhetherTheFittedPowerSuppliesCoverTheInputPower(ByVal bays As Integer, ByVal verdict As String)
        Using chassis As Form_Chassis = NewChassis()
            ' Against the chassis's own 270 W, 600 W supplies need ceiling(270 / 600) = 1. Two
            ' fitted exceed that, one equals it, and none supplies 0 W, which is less than 270.
            FitPowerSupplies(chassis, "PSU-600W", bays)
            chassis.calculate.PerformClick()
            Assert.Contains(verdict, chassis.requirement.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Calculate_CountsAModelThatTheCatalogueNoLongerHoldsAs0W()
        Using chassis As Form_Chassis = NewChassis()
            FitBlade(chassis, 1, "CM-2S-8D", "CPU-QC-2.33", 1, "DIMM-2GB", 2, "MEZZ-GBE-2P")
            ' The row is deleted in the database through a separate adapter and dataset, while
            ' calculate looks up each model through clsDatabase when it is clicked.
            Dim catalogue As New hardwareDataSet
            Dim blades As New hardwareDataSetTableAdapters.BLADESTableAdapter
            blades.Fill(catalogue.BLADES)
            ' Delete only marks the row; Update then sends a DELETE keyed on its original MODEL.
            catalogue.BLADES.FindByMODEL("CM-2S-8D").Delete()
            blades.Update(catalogue)

            chassis.calculate.PerformClick()
            ' 270 + 80 + 2 x 5 + 8, the module's own 90 W gone with its model
            Assert.Equal("368", chassis.systempower.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Export_WritesEachFilledSlotAndEachFigureToTheChosenFile()
        Using chassis As Form_Chassis = NewChassis()
            chassis.hdd_slot.SelectedItem = 4
            chassis.hdd_add.PerformClick()
            FitPowerSupplies(chassis, "PSU-600W", 1)
            ' The asserts read the relative path "budget.csv", so this file must sit in the
            ' current directory.
            chassis.SaveFileDialog1.FileName = Path.Combine(Directory.GetCurrentDirectory(), "budget.csv")
            WhenModalClick("Save")
            ' Export runs the calculation only after the dialog returns OK, so the written figures
            ' come from this click.
            chassis.export.PerformClick()

            ' Slots are listed in calculation order (disks and modules by slot, then I/O, then
            ' supplies); 285 = 270 + 15, and 285 × 3.412 = 972.42, which rounds to 972.
            Assert.Equal({"Slot,Part,Model,Watts",
                          "4,Hard Disk,HDD-146GB-15K,15",
                          "3,Power Supply,PSU-600W,600",
                          "Input Power (W),285",
                          "Max System Power (W),600",
                          "BTU/Hour,972",
                          "Minimum PSU's Required,1",
                          "Minimum PSU's for Redundancy,2"}, File.ReadAllLines("budget.csv"))
        End Using
    End Sub

    <Fact>
    Public Sub Export_Cancelled_WritesNothing()
        Using chassis As Form_Chassis = NewChassis()
            chassis.SaveFileDialog1.FileName = Path.Combine(Directory.GetCurrentDirectory(), "budget.csv")
            WhenModalClick("Cancel")
            chassis.export.PerformClick()
            Assert.False(File.Exists("budget.csv"))
            ' Cancelling leaves export before the calculation, so the label keeps the text it
            ' started with.
            Assert.Equal("Power Required", chassis.systempower.Text)
        End Using
    End Sub

End Class
