<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Chassis
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pd1size As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents systemmaxpower As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents systempower As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ChassisPower As System.Windows.Forms.GroupBox
    Friend WithEvents systembtu As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PowerConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents psu_model As System.Windows.Forms.ComboBox
    Friend WithEvents psu_add As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents psu_slot As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SwitchModule As System.Windows.Forms.GroupBox
    Friend WithEvents switch_model As System.Windows.Forms.ComboBox
    Friend WithEvents storage_model As System.Windows.Forms.ComboBox
    Friend WithEvents io_add As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StorageConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents hdd_quantity As System.Windows.Forms.ComboBox
    Friend WithEvents hdd_model As System.Windows.Forms.ComboBox
    Friend WithEvents hdd_add As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents hdd_slot As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents calculate As System.Windows.Forms.Button
    Friend WithEvents export As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents psu_remove As System.Windows.Forms.Button
    Friend WithEvents hdd_remove As System.Windows.Forms.Button
    Friend WithEvents blade1 As System.Windows.Forms.Panel
    Friend WithEvents blade2 As System.Windows.Forms.Panel
    Friend WithEvents blade3 As System.Windows.Forms.Panel
    Friend WithEvents blade4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents blade5 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents hdd1 As System.Windows.Forms.Panel
    Friend WithEvents hdd8 As System.Windows.Forms.Panel
    Friend WithEvents hdd2 As System.Windows.Forms.Panel
    Friend WithEvents hdd9 As System.Windows.Forms.Panel
    Friend WithEvents hdd3 As System.Windows.Forms.Panel
    Friend WithEvents hdd10 As System.Windows.Forms.Panel
    Friend WithEvents hdd4 As System.Windows.Forms.Panel
    Friend WithEvents hdd11 As System.Windows.Forms.Panel
    Friend WithEvents hdd5 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents hdd12 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents hdd6 As System.Windows.Forms.Panel
    Friend WithEvents hdd13 As System.Windows.Forms.Panel
    Friend WithEvents hdd7 As System.Windows.Forms.Panel
    Friend WithEvents hdd14 As System.Windows.Forms.Panel
    Friend WithEvents blade6 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComputeModuleConfiguration As System.Windows.Forms.GroupBox
    Friend WithEvents blade_slot As System.Windows.Forms.ComboBox
    Friend WithEvents blade_model As System.Windows.Forms.ComboBox
    Friend WithEvents blade_processor As System.Windows.Forms.ComboBox
    Friend WithEvents blade_processor_quantity As System.Windows.Forms.ComboBox
    Friend WithEvents blade_memory_model As System.Windows.Forms.ComboBox
    Friend WithEvents blade_memory_quantity As System.Windows.Forms.ComboBox
    Friend WithEvents mezz_card As System.Windows.Forms.ComboBox
    Friend WithEvents blade_add As System.Windows.Forms.Button
    Friend WithEvents blade_remove As System.Windows.Forms.Button
    Friend WithEvents core As System.Windows.Forms.Label
    Friend WithEvents requirement As System.Windows.Forms.Label
    Friend WithEvents Clear As System.Windows.Forms.Button
    Friend WithEvents add_storage As System.Windows.Forms.Button
    Friend WithEvents TxtProcessorPower2 As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TabControlArray1 As Microsoft.VisualBasic.Compatibility.VB6.TabControlArray
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every field here is declared WithEvents, so a Sub with a Handles clause naming the field is
    ''' wired through it. Renaming a field means renaming every Handles clause that uses it, or that
    ''' handler silently stops firing.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents psu3 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents psu4 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents io4 As System.Windows.Forms.Panel
    Friend WithEvents io3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Assigning a new instance to a WithEvents field detaches the Handles-bound handlers from the
    ''' old object and attaches them to the new one. Handlers added with AddHandler are not moved
    ''' this way.
    ''' </summary>
    Friend WithEvents HardwareDataSet As Mod_Server_Power.hardwareDataSet
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menu_file As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_file_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BLADESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BLADESTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.BLADESTableAdapter
    Friend WithEvents PROCESSORSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PROCESSORSTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.PROCESSORSTableAdapter
    Friend WithEvents HBAMODULESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HBA_MODULESTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.HBA_MODULESTableAdapter
    Friend WithEvents HARDDISKSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HARD_DISKSTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.HARD_DISKSTableAdapter
    Friend WithEvents STORAGEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ETHERNETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ETHERNETTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.ETHERNETTableAdapter
    Friend WithEvents STORAGETableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.STORAGETableAdapter
    Friend WithEvents POWERSUPPLYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POWER_SUPPLYTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.POWER_SUPPLYTableAdapter
    Friend WithEvents menu_tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_tools_config As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_help_help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_help_online As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_blade As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextmenu_blade_remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_blade_add As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripComboBox has no Click event of its own to pick a model. The chosen model is read
    ''' from its selection, so the add item's handler depends on this box holding a selection.
    ''' </summary>
    Friend WithEvents contextmenu_blade_add_model As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents contextmenu_hdd As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextmenu_hdd_add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_hdd_add_model As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents contextmenu_hdd_remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_io As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextmenu_storage As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextmenu_io_add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_storage_add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_io_add_model As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents contextmenu_storage_add_model As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents contextmenu_io_remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_psu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents contextmenu_psu_add As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_psu_remove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents contextmenu_psu_add_model As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents MEMORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MEMORYTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.MEMORYTableAdapter
    Friend WithEvents tool_tip_blade As System.Windows.Forms.ToolTip
    Friend WithEvents tool_tip_hdd As System.Windows.Forms.ToolTip
    Friend WithEvents tool_tip_export As System.Windows.Forms.ToolTip
    Friend WithEvents menu_help_tips As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tool_tip_io As System.Windows.Forms.ToolTip
    Friend WithEvents tool_tip_psu As System.Windows.Forms.ToolTip
    Friend WithEvents menu_help_about As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timer_about As System.Windows.Forms.Timer
    Friend WithEvents redundancy As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StorageController As System.Windows.Forms.GroupBox
End Class
