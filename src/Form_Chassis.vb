Public Class Form_Chassis

    'the chassis model whose own power every calculation starts from
    Private Const chassis_model As String = "MODULAR CHASSIS"

    'what each slot holds, by slot number: a model, or Nothing where the slot is empty
    Friend slot_blade_model(6), slot_blade_processor(6), slot_blade_memory(6), slot_blade_mezz(6) As String
    Friend slot_blade_processor_quantity(6), slot_blade_memory_quantity(6) As Integer
    Friend slot_hdd(14), slot_psu(4) As String
    'io3 holds the redundant switch module, io4 the redundant storage controller
    Friend slot_io(4) As String

    Private Sub Form_Chassis_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill_dataset()
        For slot As Integer = 1 To 14
            If slot <= 6 Then blade_slot.Items.Add(slot)
            hdd_slot.Items.Add(slot)
            hdd_quantity.Items.Add(slot)
        Next
        hdd_quantity.SelectedIndex = 0
        psu_slot.Items.AddRange(New Object() {3, 4})
    End Sub

    'fill in the tables that the model lists show, and the quantities that the catalogue's blades allow
    Private Sub fill_dataset()
        Me.BLADESTableAdapter.Fill(Me.HardwareDataSet.BLADES)
        Me.PROCESSORSTableAdapter.Fill(Me.HardwareDataSet.PROCESSORS)
        Me.MEMORYTableAdapter.Fill(Me.HardwareDataSet.MEMORY)
        Me.HBA_MODULESTableAdapter.Fill(Me.HardwareDataSet.HBA_MODULES)
        Me.HARD_DISKSTableAdapter.Fill(Me.HardwareDataSet.HARD_DISKS)
        Me.ETHERNETTableAdapter.Fill(Me.HardwareDataSet.ETHERNET)
        Me.STORAGETableAdapter.Fill(Me.HardwareDataSet.STORAGE)
        Me.POWER_SUPPLYTableAdapter.Fill(Me.HardwareDataSet.POWER_SUPPLY)

        'under Mono a bound list filled after binding shows no model until one is chosen
        For Each model_list As ComboBox In New ComboBox() {blade_model, blade_processor, blade_memory_model, mezz_card, hdd_model, storage_model, switch_model, psu_model}
            If model_list.Items.Count > 0 Then model_list.SelectedIndex = 0
        Next

        Dim sockets, dimms As Integer
        For Each blade As DataRow In Me.HardwareDataSet.BLADES.Rows
            sockets = Math.Max(sockets, CInt(Val(blade("SOCKETS").ToString)))
            dimms = Math.Max(dimms, CInt(Val(blade("DIMM SLOTS").ToString)))
        Next
        blade_processor_quantity.Items.Clear()
        blade_memory_quantity.Items.Clear()
        For quantity As Integer = 1 To Math.Max(sockets, dimms)
            If quantity <= sockets Then blade_processor_quantity.Items.Add(quantity)
            If quantity <= dimms Then blade_memory_quantity.Items.Add(quantity)
        Next
        If sockets > 0 Then blade_processor_quantity.SelectedIndex = 0
        If dimms > 0 Then blade_memory_quantity.SelectedIndex = 0
    End Sub

    'the slot chosen in a slot list, or 0 once the user has been told that none is chosen
    Private Function chosen_slot(ByVal slot_list As ComboBox) As Integer
        If slot_list.SelectedIndex < 0 Then
            MessageBox.Show("Please choose a slot first.", "No slot chosen", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return 0
        End If
        Return CInt(slot_list.SelectedItem)
    End Function

    'the number of the slot whose click opened a context menu; the menu's items act on it
    Private clicked_slot As Integer

    'a filled slot shows its kind's picture, an empty one its kind's filler
    Private Sub show_slot(ByVal name As String, ByVal filled As Boolean)
        Dim kind As String = name.TrimEnd("0123456789".ToCharArray)
        Controls.Find(name, True)(0).BackgroundImage = CType(My.Resources.ResourceManager.GetObject(kind & If(filled, "", "filler")), Image)
    End Sub

    'fit a model into a disk, power supply or I/O slot, or empty it where model is Nothing
    Private Sub fit(ByVal slots() As String, ByVal kind As String, ByVal slot As Integer, ByVal model As String)
        slots(slot) = model
        show_slot(kind & slot, model IsNot Nothing)
    End Sub

    'fit a compute module with the values chosen in the Compute Module Configuration box, or empty its slot
    Private Sub fit_blade(ByVal slot As Integer, ByVal filled As Boolean)
        slot_blade_model(slot) = If(filled, CStr(blade_model.SelectedValue), Nothing)
        slot_blade_processor(slot) = If(filled, CStr(blade_processor.SelectedValue), Nothing)
        slot_blade_processor_quantity(slot) = If(filled, CInt(blade_processor_quantity.SelectedItem), 0)
        slot_blade_memory(slot) = If(filled, CStr(blade_memory_model.SelectedValue), Nothing)
        slot_blade_memory_quantity(slot) = If(filled, CInt(blade_memory_quantity.SelectedItem), 0)
        slot_blade_mezz(slot) = If(filled, CStr(mezz_card.SelectedValue), Nothing)
        show_slot("blade" & slot, filled)
    End Sub

    Private Sub blade_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blade_add.Click, blade_remove.Click
        Dim slot As Integer = chosen_slot(blade_slot)
        If slot > 0 Then fit_blade(slot, sender Is blade_add)
    End Sub

    Private Sub contextmenu_blade_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextmenu_blade_add.Click, contextmenu_blade_remove.Click
        fit_blade(clicked_slot, sender Is contextmenu_blade_add)
    End Sub

    'fit the chosen disk model into as many slots as chosen from the chosen slot on, up to slot 14; or empty them
    Private Sub hdd_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hdd_add.Click, hdd_remove.Click
        Dim first As Integer = chosen_slot(hdd_slot)
        If first = 0 Then Exit Sub
        For slot As Integer = first To Math.Min(first + CInt(hdd_quantity.SelectedItem) - 1, 14)
            fit(slot_hdd, "hdd", slot, If(sender Is hdd_add, CStr(hdd_model.SelectedValue), Nothing))
        Next
    End Sub

    Private Sub contextmenu_hdd_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextmenu_hdd_add.Click, contextmenu_hdd_remove.Click
        fit(slot_hdd, "hdd", clicked_slot, If(sender Is contextmenu_hdd_add, CStr(hdd_model.SelectedValue), Nothing))
    End Sub

    Private Sub psu_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles psu_add.Click, psu_remove.Click
        Dim slot As Integer = chosen_slot(psu_slot)
        If slot > 0 Then fit(slot_psu, "psu", slot, If(sender Is psu_add, CStr(psu_model.SelectedValue), Nothing))
    End Sub

    Private Sub contextmenu_psu_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contextmenu_psu_add.Click, contextmenu_psu_remove.Click
        fit(slot_psu, "psu", clicked_slot, If(sender Is contextmenu_psu_add, CStr(psu_model.SelectedValue), Nothing))
    End Sub

    'Add / Remove: fit the chosen switch module, or take out the one fitted
    Private Sub io_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles io_add.Click
        fit(slot_io, "io", 3, If(slot_io(3) Is Nothing, CStr(switch_model.SelectedValue), Nothing))
    End Sub

    Private Sub add_storage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles add_storage.Click
        fit(slot_io, "io", 4, If(slot_io(4) Is Nothing, CStr(storage_model.SelectedValue), Nothing))
    End Sub

    'a left or a right click on a slot opens that slot's menu
    Private Sub slot_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles blade1.MouseClick, blade2.MouseClick, blade3.MouseClick, blade4.MouseClick, blade5.MouseClick, blade6.MouseClick, _
            hdd1.MouseClick, hdd2.MouseClick, hdd3.MouseClick, hdd4.MouseClick, hdd5.MouseClick, hdd6.MouseClick, hdd7.MouseClick, _
            hdd8.MouseClick, hdd9.MouseClick, hdd10.MouseClick, hdd11.MouseClick, hdd12.MouseClick, hdd13.MouseClick, hdd14.MouseClick, _
            psu3.MouseClick, psu4.MouseClick
        Dim slot As Control = CType(sender, Control)
        Dim kind As String = slot.Name.TrimEnd("0123456789".ToCharArray)
        clicked_slot = CInt(slot.Name.Substring(kind.Length))
        Select Case kind
            Case "blade"
                contextmenu_blade.Show(slot, e.Location)
            Case "hdd"
                contextmenu_hdd.Show(slot, e.Location)
            Case Else
                contextmenu_psu.Show(slot, e.Location)
        End Select
    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear.Click
        For slot As Integer = 1 To 14
            If slot <= 6 Then fit_blade(slot, False)
            fit(slot_hdd, "hdd", slot, Nothing)
            If slot >= 3 AndAlso slot <= 4 Then
                fit(slot_psu, "psu", slot, Nothing)
                fit(slot_io, "io", slot, Nothing)
            End If
        Next
        For Each figure As Label In New Label() {systempower, systembtu, systemmaxpower, pd1size, redundancy, requirement}
            figure.Text = ""
        Next
    End Sub

    'what each filled slot draws, or supplies, by the last calculation: slot, part, model and watts
    Private calculated_slots As New List(Of String())

    'the watts in a catalogue row's power column; a model that the catalogue no longer holds counts 0 W
    Private Function watts(ByVal row As DataRow, Optional ByVal column As String = "POWER (W)") As Double
        If row Is Nothing OrElse IsDBNull(row(column)) Then Return 0
        Return CDbl(row(column))
    End Function

    Private Function calculated(ByVal slot As Integer, ByVal part As String, ByVal model As String, ByVal slot_watts As Double) As Double
        calculated_slots.Add(New String() {CStr(slot), part, model, CStr(slot_watts)})
        Return slot_watts
    End Function

    Private Sub calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calculate.Click
        Dim db As New clsDatabase
        calculated_slots.Clear()
        Dim chassis As DataRow = db.getChassis(chassis_model)
        Dim input_power As Double = watts(chassis, "CHASSIS (fans etc)") + watts(chassis, "MANAGEMENT MODULE")
        For slot As Integer = 1 To 14
            If slot <= 6 AndAlso slot_blade_model(slot) IsNot Nothing Then
                input_power += calculated(slot, "Compute Module", slot_blade_model(slot), watts(db.getBlade(slot_blade_model(slot))) _
                    + watts(db.getProcessor(slot_blade_processor(slot)), If(slot_blade_processor_quantity(slot) = 2, "POWER (W) 2", "POWER (W)")) _
                    + slot_blade_memory_quantity(slot) * watts(db.getMemory(slot_blade_memory(slot))) _
                    + watts(db.getExpansion(slot_blade_mezz(slot))))
            End If
            If slot_hdd(slot) IsNot Nothing Then input_power += calculated(slot, "Hard Disk", slot_hdd(slot), watts(db.getHdd(slot_hdd(slot))))
        Next
        If slot_io(3) IsNot Nothing Then input_power += calculated(3, "Switch Module", slot_io(3), watts(db.getEthernet(slot_io(3))))
        If slot_io(4) IsNot Nothing Then input_power += calculated(4, "Storage Controller", slot_io(4), watts(db.getStorage(slot_io(4))))

        'the power supplies fitted, and the power of one: the fitted model, else the one chosen
        Dim supplied As Double = 0
        Dim fitted As Integer = 0
        Dim psu_watts As Double = watts(db.getPSU(CStr(psu_model.SelectedValue)))
        For slot As Integer = 3 To 4
            If slot_psu(slot) IsNot Nothing Then
                psu_watts = calculated(slot, "Power Supply", slot_psu(slot), watts(db.getPSU(slot_psu(slot))))
                supplied += psu_watts
                fitted += 1
            End If
        Next
        db.dbClose()

        Dim needed As Integer = If(psu_watts > 0, CInt(Math.Ceiling(input_power / psu_watts)), 0)
        systempower.Text = CStr(input_power)
        systembtu.Text = CStr(Math.Round(input_power * 3.412))
        systemmaxpower.Text = CStr(supplied)
        pd1size.Text = CStr(needed)
        redundancy.Text = CStr(needed + 1)
        If supplied < input_power Then
            requirement.Text = "The power supplies fitted do not cover the input power."
        ElseIf fitted > needed Then
            requirement.Text = "The power supplies fitted cover the input power with redundancy."
        Else
            requirement.Text = "The power supplies fitted cover the input power, without redundancy."
        End If
    End Sub

    'calculate, then save each filled slot and each figure to a comma-separated file that Excel opens
    Private Sub export_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles export.Click
        SaveFileDialog1.Filter = "CSV (Comma delimited) (*.csv)|*.csv"
        If SaveFileDialog1.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        calculate_Click(sender, e)
        Dim lines As New List(Of String) From {"Slot,Part,Model,Watts"}
        For Each filled As String() In calculated_slots
            lines.Add(String.Join(",", filled))
        Next
        Dim captions() As Label = {Label1, Label4, Label6, Label27, Label2}
        Dim figures() As Label = {systempower, systemmaxpower, systembtu, pd1size, redundancy}
        For figure As Integer = 0 To 4
            lines.Add(captions(figure).Text & "," & figures(figure).Text)
        Next
        IO.File.WriteAllLines(SaveFileDialog1.FileName, lines)
    End Sub

    Private Sub menu_file_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_file_exit.Click
        Me.Close()
    End Sub

    'open the catalogue editor over this window, then show what it saved
    Private Sub menu_tools_config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_tools_config.Click
        Using editor As New Form_Hardware
            editor.ShowDialog(Me)
        End Using
        fill_dataset()
    End Sub

    Private Sub menu_help_tips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_help_tips.Click
        Dim tips_on As Boolean = menu_help_tips.Text = "Tool Tips: Off"
        For Each tip As ToolTip In New ToolTip() {tool_tip_blade, tool_tip_hdd, tool_tip_io, tool_tip_psu, tool_tip_export}
            tip.Active = tips_on
        Next
        menu_help_tips.Text = If(tips_on, "Tool Tips: On", "Tool Tips: Off")
    End Sub

End Class
