Partial Class Form_Chassis
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Chassis))
        Me.pd1size = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.systemmaxpower = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.systempower = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ChassisPower = New System.Windows.Forms.GroupBox
        Me.requirement = New System.Windows.Forms.Label
        Me.Clear = New System.Windows.Forms.Button
        Me.redundancy = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.export = New System.Windows.Forms.Button
        Me.calculate = New System.Windows.Forms.Button
        Me.systembtu = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PowerConfiguration = New System.Windows.Forms.GroupBox
        Me.psu_remove = New System.Windows.Forms.Button
        Me.psu_model = New System.Windows.Forms.ComboBox
        Me.POWERSUPPLYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HardwareDataSet = New Mod_Server_Power.hardwareDataSet
        Me.psu_add = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.psu_slot = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.SwitchModule = New System.Windows.Forms.GroupBox
        Me.switch_model = New System.Windows.Forms.ComboBox
        Me.ETHERNETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.io_add = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.StorageConfiguration = New System.Windows.Forms.GroupBox
        Me.hdd_remove = New System.Windows.Forms.Button
        Me.hdd_quantity = New System.Windows.Forms.ComboBox
        Me.hdd_model = New System.Windows.Forms.ComboBox
        Me.HARDDISKSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdd_add = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.hdd_slot = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.contextmenu_io = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextmenu_io_add = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_io_add_model = New System.Windows.Forms.ToolStripComboBox
        Me.contextmenu_io_remove = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_storage = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextmenu_storage_add = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_storage_add_model = New System.Windows.Forms.ToolStripComboBox
        Me.contextmenu_psu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextmenu_psu_add = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_psu_remove = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_psu_add_model = New System.Windows.Forms.ToolStripComboBox
        Me.contextmenu_blade = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BLADESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.contextmenu_blade_add = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_blade_remove = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_blade_add_model = New System.Windows.Forms.ToolStripComboBox
        Me.contextmenu_hdd = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.contextmenu_hdd_add = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_hdd_remove = New System.Windows.Forms.ToolStripMenuItem
        Me.contextmenu_hdd_add_model = New System.Windows.Forms.ToolStripComboBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.menu_file = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_file_exit = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_tools_config = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_help = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_help_help = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_help_online = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_help_tips = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_help_about = New System.Windows.Forms.ToolStripMenuItem
        Me.tool_tip_blade = New System.Windows.Forms.ToolTip(Me.components)
        Me.tool_tip_export = New System.Windows.Forms.ToolTip(Me.components)
        Me.ComputeModuleConfiguration = New System.Windows.Forms.GroupBox
        Me.core = New System.Windows.Forms.Label
        Me.blade_memory_model = New System.Windows.Forms.ComboBox
        Me.MEMORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.blade_memory_quantity = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.blade_remove = New System.Windows.Forms.Button
        Me.mezz_card = New System.Windows.Forms.ComboBox
        Me.HBAMODULESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.blade_processor_quantity = New System.Windows.Forms.ComboBox
        Me.blade_processor = New System.Windows.Forms.ComboBox
        Me.PROCESSORSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.blade_model = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.blade_add = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.blade_slot = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.blade6 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.blade5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.blade4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.blade3 = New System.Windows.Forms.Panel
        Me.blade2 = New System.Windows.Forms.Panel
        Me.blade1 = New System.Windows.Forms.Panel
        Me.hdd14 = New System.Windows.Forms.Panel
        Me.hdd12 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.tool_tip_hdd = New System.Windows.Forms.ToolTip(Me.components)
        Me.psu4 = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.hdd7 = New System.Windows.Forms.Panel
        Me.hdd13 = New System.Windows.Forms.Panel
        Me.hdd6 = New System.Windows.Forms.Panel
        Me.hdd5 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.hdd11 = New System.Windows.Forms.Panel
        Me.hdd4 = New System.Windows.Forms.Panel
        Me.hdd10 = New System.Windows.Forms.Panel
        Me.hdd3 = New System.Windows.Forms.Panel
        Me.hdd9 = New System.Windows.Forms.Panel
        Me.hdd2 = New System.Windows.Forms.Panel
        Me.hdd8 = New System.Windows.Forms.Panel
        Me.hdd1 = New System.Windows.Forms.Panel
        Me.tool_tip_io = New System.Windows.Forms.ToolTip(Me.components)
        Me.tool_tip_psu = New System.Windows.Forms.ToolTip(Me.components)
        Me.psu3 = New System.Windows.Forms.Panel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.timer_about = New System.Windows.Forms.Timer(Me.components)
        Me.StorageController = New System.Windows.Forms.GroupBox
        Me.storage_model = New System.Windows.Forms.ComboBox
        Me.STORAGEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.add_storage = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabControlArray1 = New Microsoft.VisualBasic.Compatibility.VB6.TabControlArray(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.io3 = New System.Windows.Forms.Panel
        Me.io4 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.BLADESTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.BLADESTableAdapter
        Me.PROCESSORSTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.PROCESSORSTableAdapter
        Me.HBA_MODULESTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.HBA_MODULESTableAdapter
        Me.HARD_DISKSTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.HARD_DISKSTableAdapter
        Me.ETHERNETTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.ETHERNETTableAdapter
        Me.STORAGETableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.STORAGETableAdapter
        Me.POWER_SUPPLYTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.POWER_SUPPLYTableAdapter
        Me.MEMORYTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.MEMORYTableAdapter
        Me.TxtProcessorPower2 = New System.Windows.Forms.TextBox
        Me.ChassisPower.SuspendLayout()
        Me.PowerConfiguration.SuspendLayout()
        CType(Me.POWERSUPPLYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SwitchModule.SuspendLayout()
        CType(Me.ETHERNETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StorageConfiguration.SuspendLayout()
        CType(Me.HARDDISKSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.contextmenu_storage.SuspendLayout()
        Me.contextmenu_psu.SuspendLayout()
        Me.contextmenu_blade.SuspendLayout()
        CType(Me.BLADESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.contextmenu_hdd.SuspendLayout()
        Me.ComputeModuleConfiguration.SuspendLayout()
        CType(Me.MEMORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HBAMODULESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROCESSORSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.blade6.SuspendLayout()
        Me.blade5.SuspendLayout()
        Me.blade4.SuspendLayout()
        Me.hdd12.SuspendLayout()
        Me.psu4.SuspendLayout()
        Me.hdd5.SuspendLayout()
        Me.psu3.SuspendLayout()
        Me.StorageController.SuspendLayout()
        CType(Me.STORAGEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControlArray1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pd1size
        '
        Me.pd1size.AutoSize = True
        Me.pd1size.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pd1size.ForeColor = System.Drawing.Color.Maroon
        Me.pd1size.Location = New System.Drawing.Point(180, 100)
        Me.pd1size.Name = "pd1size"
        Me.pd1size.Size = New System.Drawing.Size(41, 13)
        Me.pd1size.TabIndex = 47
        Me.pd1size.Text = "PSU's"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 100)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(126, 13)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "Minimum PSU's Required"
        '
        'systemmaxpower
        '
        Me.systemmaxpower.AutoSize = True
        Me.systemmaxpower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systemmaxpower.ForeColor = System.Drawing.Color.Maroon
        Me.systemmaxpower.Location = New System.Drawing.Point(124, 62)
        Me.systemmaxpower.Name = "systemmaxpower"
        Me.systemmaxpower.Size = New System.Drawing.Size(95, 13)
        Me.systemmaxpower.TabIndex = 18
        Me.systemmaxpower.Text = "Power Supplied"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Max System Power (W)"
        '
        'systempower
        '
        Me.systempower.AutoSize = True
        Me.systempower.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systempower.ForeColor = System.Drawing.Color.Maroon
        Me.systempower.Location = New System.Drawing.Point(124, 47)
        Me.systempower.Name = "systempower"
        Me.systempower.Size = New System.Drawing.Size(97, 13)
        Me.systempower.TabIndex = 16
        Me.systempower.Text = "Power Required"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Input Power (W)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(124, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "System Total"
        '
        'ChassisPower
        '
        Me.ChassisPower.Controls.Add(Me.requirement)
        Me.ChassisPower.Controls.Add(Me.Clear)
        Me.ChassisPower.Controls.Add(Me.redundancy)
        Me.ChassisPower.Controls.Add(Me.Label2)
        Me.ChassisPower.Controls.Add(Me.export)
        Me.ChassisPower.Controls.Add(Me.calculate)
        Me.ChassisPower.Controls.Add(Me.pd1size)
        Me.ChassisPower.Controls.Add(Me.Label27)
        Me.ChassisPower.Controls.Add(Me.Label8)
        Me.ChassisPower.Controls.Add(Me.systembtu)
        Me.ChassisPower.Controls.Add(Me.Label6)
        Me.ChassisPower.Controls.Add(Me.systemmaxpower)
        Me.ChassisPower.Controls.Add(Me.Label4)
        Me.ChassisPower.Controls.Add(Me.systempower)
        Me.ChassisPower.Controls.Add(Me.Label1)
        Me.ChassisPower.Controls.Add(Me.TxtProcessorPower2)
        Me.ChassisPower.Location = New System.Drawing.Point(494, 554)
        Me.ChassisPower.Name = "ChassisPower"
        Me.ChassisPower.Size = New System.Drawing.Size(492, 153)
        Me.ChassisPower.TabIndex = 63
        Me.ChassisPower.TabStop = False
        Me.ChassisPower.Text = "Chassis Power Requirements"
        '
        'requirement
        '
        Me.requirement.AutoSize = True
        Me.requirement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.requirement.ForeColor = System.Drawing.Color.Maroon
        Me.requirement.Location = New System.Drawing.Point(7, 133)
        Me.requirement.Name = "requirement"
        Me.requirement.Size = New System.Drawing.Size(0, 13)
        Me.requirement.TabIndex = 52
        '
        'Clear
        '
        Me.Clear.Location = New System.Drawing.Point(355, 108)
        Me.Clear.Name = "Clear"
        Me.Clear.Size = New System.Drawing.Size(105, 20)
        Me.Clear.TabIndex = 51
        Me.Clear.Text = "Clear"
        Me.tool_tip_blade.SetToolTip(Me.Clear, "This will clear the configuration")
        Me.Clear.UseVisualStyleBackColor = True
        '
        'redundancy
        '
        Me.redundancy.AutoSize = True
        Me.redundancy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.redundancy.ForeColor = System.Drawing.Color.Maroon
        Me.redundancy.Location = New System.Drawing.Point(180, 115)
        Me.redundancy.Name = "redundancy"
        Me.redundancy.Size = New System.Drawing.Size(41, 13)
        Me.redundancy.TabIndex = 50
        Me.redundancy.Text = "PSU's"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 13)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Minimum PSU's for Redundancy"
        '
        'export
        '
        Me.export.Location = New System.Drawing.Point(355, 79)
        Me.export.Name = "export"
        Me.export.Size = New System.Drawing.Size(105, 20)
        Me.export.TabIndex = 29
        Me.export.Text = "Export"
        Me.tool_tip_blade.SetToolTip(Me.export, "This will allow you to save these details to a Microsoft® Excel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "database. A dia" & _
                "log box will open where you can enter the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "name of the file and where you want to save the file to.")
        Me.export.UseVisualStyleBackColor = True
        '
        'calculate
        '
        Me.calculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calculate.Location = New System.Drawing.Point(355, 30)
        Me.calculate.Name = "calculate"
        Me.calculate.Size = New System.Drawing.Size(105, 40)
        Me.calculate.TabIndex = 28
        Me.calculate.Text = "Calculate"
        Me.tool_tip_blade.SetToolTip(Me.calculate, "This will calculate the totals" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and print to screen on the" & _
                " left")
        Me.calculate.UseVisualStyleBackColor = True
        '
        'systembtu
        '
        Me.systembtu.AutoSize = True
        Me.systembtu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.systembtu.ForeColor = System.Drawing.Color.Maroon
        Me.systembtu.Location = New System.Drawing.Point(124, 77)
        Me.systembtu.Name = "systembtu"
        Me.systembtu.Size = New System.Drawing.Size(85, 13)
        Me.systembtu.TabIndex = 22
        Me.systembtu.Text = "Thermal Units"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "BTU/Hour"
        '
        'PowerConfiguration
        '
        Me.PowerConfiguration.Controls.Add(Me.psu_remove)
        Me.PowerConfiguration.Controls.Add(Me.psu_model)
        Me.PowerConfiguration.Controls.Add(Me.psu_add)
        Me.PowerConfiguration.Controls.Add(Me.Label16)
        Me.PowerConfiguration.Controls.Add(Me.psu_slot)
        Me.PowerConfiguration.Controls.Add(Me.Label20)
        Me.PowerConfiguration.Location = New System.Drawing.Point(494, 464)
        Me.PowerConfiguration.Name = "PowerConfiguration"
        Me.PowerConfiguration.Size = New System.Drawing.Size(492, 75)
        Me.PowerConfiguration.TabIndex = 67
        Me.PowerConfiguration.TabStop = False
        Me.PowerConfiguration.Text = "Power Configurations"
        '
        'psu_remove
        '
        Me.psu_remove.Location = New System.Drawing.Point(355, 18)
        Me.psu_remove.Name = "psu_remove"
        Me.psu_remove.Size = New System.Drawing.Size(105, 21)
        Me.psu_remove.TabIndex = 25
        Me.psu_remove.Text = "Remove PSU"
        Me.psu_remove.UseVisualStyleBackColor = True
        '
        'psu_model
        '
        Me.psu_model.DataSource = Me.POWERSUPPLYBindingSource
        Me.psu_model.DisplayMember = "MODEL"
        Me.psu_model.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.psu_model.FormattingEnabled = True
        Me.psu_model.Location = New System.Drawing.Point(126, 45)
        Me.psu_model.Name = "psu_model"
        Me.psu_model.Size = New System.Drawing.Size(114, 21)
        Me.psu_model.TabIndex = 22
        Me.psu_model.ValueMember = "MODEL"
        '
        'POWERSUPPLYBindingSource
        '
        Me.POWERSUPPLYBindingSource.DataMember = "POWER SUPPLY"
        Me.POWERSUPPLYBindingSource.DataSource = Me.HardwareDataSet
        '
        'HardwareDataSet
        '
        Me.HardwareDataSet.DataSetName = "hardwareDataSet"
        Me.HardwareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'psu_add
        '
        Me.psu_add.Location = New System.Drawing.Point(250, 18)
        Me.psu_add.Name = "psu_add"
        Me.psu_add.Size = New System.Drawing.Size(105, 21)
        Me.psu_add.TabIndex = 24
        Me.psu_add.Text = "Add PSU(s)"
        Me.psu_add.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Model"
        '
        'psu_slot
        '
        Me.psu_slot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.psu_slot.FormattingEnabled = True
        Me.psu_slot.Location = New System.Drawing.Point(126, 18)
        Me.psu_slot.Name = "psu_slot"
        Me.psu_slot.Size = New System.Drawing.Size(114, 21)
        Me.psu_slot.TabIndex = 21
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(89, 13)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "Choose PSU Slot"
        '
        'SwitchModule
        '
        Me.SwitchModule.Controls.Add(Me.switch_model)
        Me.SwitchModule.Controls.Add(Me.io_add)
        Me.SwitchModule.Controls.Add(Me.Label3)
        Me.SwitchModule.Location = New System.Drawing.Point(494, 397)
        Me.SwitchModule.Name = "SwitchModule"
        Me.SwitchModule.Size = New System.Drawing.Size(492, 52)
        Me.SwitchModule.TabIndex = 66
        Me.SwitchModule.TabStop = False
        Me.SwitchModule.Text = "Redundant Switch Module"
        '
        'switch_model
        '
        Me.switch_model.DataSource = Me.ETHERNETBindingSource
        Me.switch_model.DisplayMember = "MODEL"
        Me.switch_model.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.switch_model.FormattingEnabled = True
        Me.switch_model.Location = New System.Drawing.Point(126, 18)
        Me.switch_model.Name = "switch_model"
        Me.switch_model.Size = New System.Drawing.Size(110, 21)
        Me.switch_model.TabIndex = 18
        Me.switch_model.ValueMember = "MODEL"
        '
        'ETHERNETBindingSource
        '
        Me.ETHERNETBindingSource.DataMember = "ETHERNET"
        Me.ETHERNETBindingSource.DataSource = Me.HardwareDataSet
        '
        'io_add
        '
        Me.io_add.Location = New System.Drawing.Point(355, 16)
        Me.io_add.Name = "io_add"
        Me.io_add.Size = New System.Drawing.Size(105, 21)
        Me.io_add.TabIndex = 19
        Me.io_add.Text = "Add / Remove"
        Me.io_add.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Model"
        '
        'StorageConfiguration
        '
        Me.StorageConfiguration.Controls.Add(Me.hdd_remove)
        Me.StorageConfiguration.Controls.Add(Me.hdd_quantity)
        Me.StorageConfiguration.Controls.Add(Me.hdd_model)
        Me.StorageConfiguration.Controls.Add(Me.hdd_add)
        Me.StorageConfiguration.Controls.Add(Me.Label17)
        Me.StorageConfiguration.Controls.Add(Me.Label18)
        Me.StorageConfiguration.Controls.Add(Me.hdd_slot)
        Me.StorageConfiguration.Controls.Add(Me.Label19)
        Me.StorageConfiguration.Location = New System.Drawing.Point(494, 238)
        Me.StorageConfiguration.Name = "StorageConfiguration"
        Me.StorageConfiguration.Size = New System.Drawing.Size(492, 75)
        Me.StorageConfiguration.TabIndex = 65
        Me.StorageConfiguration.TabStop = False
        Me.StorageConfiguration.Text = "Storage Configuration"
        '
        'hdd_remove
        '
        Me.hdd_remove.Location = New System.Drawing.Point(355, 18)
        Me.hdd_remove.Name = "hdd_remove"
        Me.hdd_remove.Size = New System.Drawing.Size(105, 21)
        Me.hdd_remove.TabIndex = 16
        Me.hdd_remove.Text = "Remove HDD"
        Me.hdd_remove.UseVisualStyleBackColor = True
        '
        'hdd_quantity
        '
        Me.hdd_quantity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hdd_quantity.FormattingEnabled = True
        Me.hdd_quantity.Location = New System.Drawing.Point(350, 44)
        Me.hdd_quantity.Name = "hdd_quantity"
        Me.hdd_quantity.Size = New System.Drawing.Size(110, 21)
        Me.hdd_quantity.TabIndex = 14
        '
        'hdd_model
        '
        Me.hdd_model.DataSource = Me.HARDDISKSBindingSource
        Me.hdd_model.DisplayMember = "MODEL"
        Me.hdd_model.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hdd_model.FormattingEnabled = True
        Me.hdd_model.Location = New System.Drawing.Point(126, 44)
        Me.hdd_model.Name = "hdd_model"
        Me.hdd_model.Size = New System.Drawing.Size(110, 21)
        Me.hdd_model.TabIndex = 13
        Me.hdd_model.ValueMember = "MODEL"
        '
        'HARDDISKSBindingSource
        '
        Me.HARDDISKSBindingSource.DataMember = "HARD DISKS"
        Me.HARDDISKSBindingSource.DataSource = Me.HardwareDataSet
        '
        'hdd_add
        '
        Me.hdd_add.Location = New System.Drawing.Point(250, 18)
        Me.hdd_add.Name = "hdd_add"
        Me.hdd_add.Size = New System.Drawing.Size(105, 21)
        Me.hdd_add.TabIndex = 15
        Me.hdd_add.Text = "Add HDD(s)"
        Me.hdd_add.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(250, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Quantity"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(36, 13)
        Me.Label18.TabIndex = 15
        Me.Label18.Text = "Model"
        '
        'hdd_slot
        '
        Me.hdd_slot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.hdd_slot.FormattingEnabled = True
        Me.hdd_slot.Location = New System.Drawing.Point(126, 18)
        Me.hdd_slot.Name = "hdd_slot"
        Me.hdd_slot.Size = New System.Drawing.Size(110, 21)
        Me.hdd_slot.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 13)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Choose HDD Slot"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label10.Location = New System.Drawing.Point(102, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(346, 29)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "  Intel® Modular Server System"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label21.Location = New System.Drawing.Point(89, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(328, 31)
        Me.Label21.TabIndex = 72
        Me.Label21.Text = "        Power Budget Tool    "
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Location = New System.Drawing.Point(0, 22)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1008, 68)
        Me.Panel4.TabIndex = 73
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.intellogo2
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Location = New System.Drawing.Point(3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(106, 64)
        Me.Panel2.TabIndex = 70
        '
        'contextmenu_io
        '
        Me.contextmenu_io.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextmenu_io_add, Me.contextmenu_io_remove})
        Me.contextmenu_io.Name = "contextmenu_io"
        Me.contextmenu_io.Size = New System.Drawing.Size(61, 4)
        '
        'contextmenu_io_add
        '
        Me.contextmenu_io_add.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextmenu_io_add_model})
        Me.contextmenu_io_add.Name = "contextmenu_io_add"
        Me.contextmenu_io_add.Size = New System.Drawing.Size(181, 22)
        Me.contextmenu_io_add.Text = "Add I/O Module"
        '
        'contextmenu_io_add_model
        '
        Me.contextmenu_io_add_model.Name = "contextmenu_io_add_model"
        Me.contextmenu_io_add_model.Size = New System.Drawing.Size(100, 23)
        '
        'contextmenu_io_remove
        '
        Me.contextmenu_io_remove.Name = "contextmenu_io_remove"
        Me.contextmenu_io_remove.Size = New System.Drawing.Size(181, 22)
        Me.contextmenu_io_remove.Text = "Remove I/O Module"
        '
        'contextmenu_storage
        '
        Me.contextmenu_storage.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextmenu_storage_add})
        Me.contextmenu_storage.Name = "contextmenu_storage"
        Me.contextmenu_storage.Size = New System.Drawing.Size(182, 48)
        '
        'contextmenu_storage_add
        '
        Me.contextmenu_storage_add.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextmenu_storage_add_model})
        Me.contextmenu_storage_add.Name = "contextmenu_storage_add"
        Me.contextmenu_storage_add.Size = New System.Drawing.Size(169, 22)
        Me.contextmenu_storage_add.Text = "Add Storage Module"
        '
        'contextmenu_storage_add_model
        '
        Me.contextmenu_storage_add_model.Name = "contextmenu_storage_add_model"
        Me.contextmenu_storage_add_model.Size = New System.Drawing.Size(100, 23)
        '
        'contextmenu_psu
        '
        Me.contextmenu_psu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextmenu_psu_add, Me.contextmenu_psu_remove})
        Me.contextmenu_psu.Name = "contextmenu_psu"
        Me.contextmenu_psu.Size = New System.Drawing.Size(193, 48)
        '
        'contextmenu_psu_add
        '
        Me.contextmenu_psu_add.Name = "contextmenu_psu_add"
        Me.contextmenu_psu_add.Size = New System.Drawing.Size(192, 22)
        Me.contextmenu_psu_add.Text = "Add Power Supply"
        '
        'contextmenu_psu_remove
        '
        Me.contextmenu_psu_remove.Name = "contextmenu_psu_remove"
        Me.contextmenu_psu_remove.Size = New System.Drawing.Size(192, 22)
        Me.contextmenu_psu_remove.Text = "Remove Power Supply"
        '
        'contextmenu_psu_add_model
        '
        Me.contextmenu_psu_add_model.Name = "contextmenu_psu_add_model"
        Me.contextmenu_psu_add_model.Size = New System.Drawing.Size(100, 23)
        '
        'contextmenu_blade
        '
        Me.contextmenu_blade.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BLADESBindingSource, "MODEL", True))
        Me.contextmenu_blade.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextmenu_blade_add, Me.contextmenu_blade_remove})
        Me.contextmenu_blade.Name = "menu_blade1"
        Me.contextmenu_blade.Size = New System.Drawing.Size(162, 48)
        '
        'BLADESBindingSource
        '
        Me.BLADESBindingSource.DataMember = "BLADES"
        Me.BLADESBindingSource.DataSource = Me.HardwareDataSet
        '
        'contextmenu_blade_add
        '
        Me.contextmenu_blade_add.Name = "contextmenu_blade_add"
        Me.contextmenu_blade_add.Size = New System.Drawing.Size(161, 22)
        Me.contextmenu_blade_add.Text = "Add Module"
        '
        'contextmenu_blade_remove
        '
        Me.contextmenu_blade_remove.Name = "contextmenu_blade_remove"
        Me.contextmenu_blade_remove.Size = New System.Drawing.Size(161, 22)
        Me.contextmenu_blade_remove.Text = "Remove Module"
        '
        'contextmenu_blade_add_model
        '
        Me.contextmenu_blade_add_model.Name = "contextmenu_blade_add_model"
        Me.contextmenu_blade_add_model.Size = New System.Drawing.Size(100, 23)
        '
        'contextmenu_hdd
        '
        Me.contextmenu_hdd.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.contextmenu_hdd_add, Me.contextmenu_hdd_remove})
        Me.contextmenu_hdd.Name = "contextmenu_hdd"
        Me.contextmenu_hdd.Size = New System.Drawing.Size(146, 48)
        '
        'contextmenu_hdd_add
        '
        Me.contextmenu_hdd_add.Name = "contextmenu_hdd_add"
        Me.contextmenu_hdd_add.Size = New System.Drawing.Size(145, 22)
        Me.contextmenu_hdd_add.Text = "Add HDD"
        '
        'contextmenu_hdd_remove
        '
        Me.contextmenu_hdd_remove.Name = "contextmenu_hdd_remove"
        Me.contextmenu_hdd_remove.Size = New System.Drawing.Size(145, 22)
        Me.contextmenu_hdd_remove.Text = "Remove HDD"
        '
        'contextmenu_hdd_add_model
        '
        Me.contextmenu_hdd_add_model.Name = "contextmenu_hdd_add_model"
        Me.contextmenu_hdd_add_model.Size = New System.Drawing.Size(100, 23)
        Me.contextmenu_hdd_add_model.Text = " "
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "MODEL"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(126, 52)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(114, 21)
        Me.ComboBox1.TabIndex = 41
        Me.ComboBox1.ValueMember = "MODEL"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_file, Me.menu_tools, Me.menu_help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 74
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'menu_file
        '
        Me.menu_file.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_file_exit})
        Me.menu_file.Name = "menu_file"
        Me.menu_file.Size = New System.Drawing.Size(35, 20)
        Me.menu_file.Text = "File"
        '
        'menu_file_exit
        '
        Me.menu_file_exit.Name = "menu_file_exit"
        Me.menu_file_exit.Size = New System.Drawing.Size(92, 22)
        Me.menu_file_exit.Text = "Exit"
        '
        'menu_tools
        '
        Me.menu_tools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_tools_config})
        Me.menu_tools.Name = "menu_tools"
        Me.menu_tools.Size = New System.Drawing.Size(44, 20)
        Me.menu_tools.Text = "Tools"
        '
        'menu_tools_config
        '
        Me.menu_tools_config.Name = "menu_tools_config"
        Me.menu_tools_config.Size = New System.Drawing.Size(181, 22)
        Me.menu_tools_config.Text = "Configure Hardware"
        '
        'menu_help
        '
        Me.menu_help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_help_help, Me.menu_help_online, Me.menu_help_tips, Me.menu_help_about})
        Me.menu_help.Name = "menu_help"
        Me.menu_help.Size = New System.Drawing.Size(40, 20)
        Me.menu_help.Text = "Help"
        '
        'menu_help_help
        '
        Me.menu_help_help.Name = "menu_help_help"
        Me.menu_help_help.Size = New System.Drawing.Size(154, 22)
        Me.menu_help_help.Text = "Help Topics"
        '
        'menu_help_online
        '
        Me.menu_help_online.Name = "menu_help_online"
        Me.menu_help_online.Size = New System.Drawing.Size(154, 22)
        Me.menu_help_online.Text = "Online Support"
        '
        'menu_help_tips
        '
        Me.menu_help_tips.Name = "menu_help_tips"
        Me.menu_help_tips.Size = New System.Drawing.Size(154, 22)
        Me.menu_help_tips.Text = "Tool Tips: On"
        '
        'menu_help_about
        '
        Me.menu_help_about.Name = "menu_help_about"
        Me.menu_help_about.Size = New System.Drawing.Size(154, 22)
        Me.menu_help_about.Text = "About"
        '
        'ComputeModuleConfiguration
        '
        Me.ComputeModuleConfiguration.Controls.Add(Me.core)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_memory_model)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_memory_quantity)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label23)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_remove)
        Me.ComputeModuleConfiguration.Controls.Add(Me.mezz_card)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_processor_quantity)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_processor)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_model)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label13)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_add)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label22)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label25)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label31)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label33)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label37)
        Me.ComputeModuleConfiguration.Controls.Add(Me.blade_slot)
        Me.ComputeModuleConfiguration.Controls.Add(Me.Label38)
        Me.ComputeModuleConfiguration.Location = New System.Drawing.Point(494, 97)
        Me.ComputeModuleConfiguration.Name = "ComputeModuleConfiguration"
        Me.ComputeModuleConfiguration.Size = New System.Drawing.Size(492, 126)
        Me.ComputeModuleConfiguration.TabIndex = 64
        Me.ComputeModuleConfiguration.TabStop = False
        Me.ComputeModuleConfiguration.Text = "Compute Module Configuration"
        Me.tool_tip_blade.SetToolTip(Me.ComputeModuleConfiguration, "The values selected in this box will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "used to populate the Compute M" & _
                "odule")
        '
        'core
        '
        Me.core.AutoSize = True
        Me.core.Location = New System.Drawing.Point(193, 68)
        Me.core.Name = "core"
        Me.core.Size = New System.Drawing.Size(0, 13)
        Me.core.TabIndex = 51
        '
        'blade_memory_model
        '
        Me.blade_memory_model.DataSource = Me.MEMORYBindingSource
        Me.blade_memory_model.DisplayMember = "MODEL"
        Me.blade_memory_model.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blade_memory_model.FormattingEnabled = True
        Me.blade_memory_model.Location = New System.Drawing.Point(350, 18)
        Me.blade_memory_model.Name = "blade_memory_model"
        Me.blade_memory_model.Size = New System.Drawing.Size(110, 21)
        Me.blade_memory_model.TabIndex = 50
        Me.blade_memory_model.ValueMember = "MODEL"
        '
        'MEMORYBindingSource
        '
        Me.MEMORYBindingSource.DataMember = "MEMORY"
        Me.MEMORYBindingSource.DataSource = Me.HardwareDataSet
        '
        'blade_memory_quantity
        '
        Me.blade_memory_quantity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blade_memory_quantity.FormattingEnabled = True
        Me.blade_memory_quantity.Location = New System.Drawing.Point(350, 41)
        Me.blade_memory_quantity.Name = "blade_memory_quantity"
        Me.blade_memory_quantity.Size = New System.Drawing.Size(60, 21)
        Me.blade_memory_quantity.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(250, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(93, 13)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Number of DIMMs"
        '
        'blade_remove
        '
        Me.blade_remove.Location = New System.Drawing.Point(355, 95)
        Me.blade_remove.Name = "blade_remove"
        Me.blade_remove.Size = New System.Drawing.Size(105, 21)
        Me.blade_remove.TabIndex = 11
        Me.blade_remove.Text = "Remove Module" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.blade_remove.UseVisualStyleBackColor = True
        '
        'mezz_card
        '
        Me.mezz_card.DataSource = Me.HBAMODULESBindingSource
        Me.mezz_card.DisplayMember = "MODEL"
        Me.mezz_card.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mezz_card.FormattingEnabled = True
        Me.mezz_card.Location = New System.Drawing.Point(350, 64)
        Me.mezz_card.Name = "mezz_card"
        Me.mezz_card.Size = New System.Drawing.Size(110, 21)
        Me.mezz_card.TabIndex = 8
        Me.tool_tip_blade.SetToolTip(Me.mezz_card, "An Ethernet mezzanine card will" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "require a redundant Switch Module")
        Me.mezz_card.ValueMember = "MODEL"
        '
        'HBAMODULESBindingSource
        '
        Me.HBAMODULESBindingSource.DataMember = "HBA MODULES"
        Me.HBAMODULESBindingSource.DataSource = Me.HardwareDataSet
        '
        'blade_processor_quantity
        '
        Me.blade_processor_quantity.DisplayMember = "SOCKETS"
        Me.blade_processor_quantity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blade_processor_quantity.FormattingEnabled = True
        Me.blade_processor_quantity.Location = New System.Drawing.Point(126, 64)
        Me.blade_processor_quantity.Name = "blade_processor_quantity"
        Me.blade_processor_quantity.Size = New System.Drawing.Size(61, 21)
        Me.blade_processor_quantity.TabIndex = 5
        Me.blade_processor_quantity.ValueMember = "SOCKETS"
        '
        'blade_processor
        '
        Me.blade_processor.DataSource = Me.PROCESSORSBindingSource
        Me.blade_processor.DisplayMember = "MODEL"
        Me.blade_processor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blade_processor.FormattingEnabled = True
        Me.blade_processor.Location = New System.Drawing.Point(126, 41)
        Me.blade_processor.Name = "blade_processor"
        Me.blade_processor.Size = New System.Drawing.Size(110, 21)
        Me.blade_processor.TabIndex = 4
        Me.blade_processor.ValueMember = "MODEL"
        '
        'PROCESSORSBindingSource
        '
        Me.PROCESSORSBindingSource.DataMember = "PROCESSORS"
        Me.PROCESSORSBindingSource.DataSource = Me.HardwareDataSet
        '
        'blade_model
        '
        Me.blade_model.DataSource = Me.BLADESBindingSource
        Me.blade_model.DisplayMember = "MODEL"
        Me.blade_model.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blade_model.FormattingEnabled = True
        Me.blade_model.Location = New System.Drawing.Point(126, 18)
        Me.blade_model.Name = "blade_model"
        Me.blade_model.Size = New System.Drawing.Size(110, 21)
        Me.blade_model.TabIndex = 2
        Me.blade_model.ValueMember = "MODEL"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(250, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 13)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Mezzanine Slot" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'blade_add
        '
        Me.blade_add.Location = New System.Drawing.Point(250, 95)
        Me.blade_add.Name = "blade_add"
        Me.blade_add.Size = New System.Drawing.Size(105, 21)
        Me.blade_add.TabIndex = 10
        Me.blade_add.Text = "Add Module" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.blade_add.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(250, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 13)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Memory Model"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(246, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(0, 13)
        Me.Label25.TabIndex = 29
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 67)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(96, 13)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Processor Quantity"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 45)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(54, 13)
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "Processor"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(36, 13)
        Me.Label37.TabIndex = 15
        Me.Label37.Text = "Model"
        '
        'blade_slot
        '
        Me.blade_slot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.blade_slot.FormattingEnabled = True
        Me.blade_slot.Location = New System.Drawing.Point(126, 95)
        Me.blade_slot.Name = "blade_slot"
        Me.blade_slot.Size = New System.Drawing.Size(110, 21)
        Me.blade_slot.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(6, 95)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 13)
        Me.Label38.TabIndex = 13
        Me.Label38.Text = "Choose Slot"
        '
        'blade6
        '
        Me.blade6.BackColor = System.Drawing.Color.Black
        Me.blade6.BackgroundImage = CType(resources.GetObject("blade6.BackgroundImage"), System.Drawing.Image)
        Me.blade6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.blade6.Controls.Add(Me.Panel6)
        Me.blade6.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.blade6.Location = New System.Drawing.Point(173, 269)
        Me.blade6.Name = "blade6"
        Me.blade6.Size = New System.Drawing.Size(268, 51)
        Me.blade6.TabIndex = 6
        Me.tool_tip_blade.SetToolTip(Me.blade6, "Left-click the module slot to add/remove a Compute Module." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The module will be populated b" & _
                "y the values selected in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the on the dropdown menus on the right of the screen")
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Location = New System.Drawing.Point(0, 49)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(268, 51)
        Me.Panel6.TabIndex = 5
        '
        'blade5
        '
        Me.blade5.BackColor = System.Drawing.Color.Transparent
        Me.blade5.BackgroundImage = CType(resources.GetObject("blade5.BackgroundImage"), System.Drawing.Image)
        Me.blade5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.blade5.Controls.Add(Me.Panel7)
        Me.blade5.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.blade5.Location = New System.Drawing.Point(173, 216)
        Me.blade5.Name = "blade5"
        Me.blade5.Size = New System.Drawing.Size(268, 51)
        Me.blade5.TabIndex = 4
        Me.tool_tip_blade.SetToolTip(Me.blade5, "Left-click the module slot to add/remove a Compute Module." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The module will be populated b" & _
                "y the values selected in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the on the dropdown menus on the right of the screen")
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Location = New System.Drawing.Point(0, 49)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(268, 51)
        Me.Panel7.TabIndex = 5
        '
        'blade4
        '
        Me.blade4.BackColor = System.Drawing.Color.Transparent
        Me.blade4.BackgroundImage = CType(resources.GetObject("blade4.BackgroundImage"), System.Drawing.Image)
        Me.blade4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.blade4.Controls.Add(Me.Panel5)
        Me.blade4.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.blade4.Location = New System.Drawing.Point(173, 162)
        Me.blade4.Name = "blade4"
        Me.blade4.Size = New System.Drawing.Size(268, 51)
        Me.blade4.TabIndex = 3
        Me.tool_tip_blade.SetToolTip(Me.blade4, "Left-click the module slot to add/remove a Compute Module." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The module will be populated b" & _
                "y the values selected in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the on the dropdown menus on the right of the screen")
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Location = New System.Drawing.Point(0, 57)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(268, 51)
        Me.Panel5.TabIndex = 4
        '
        'blade3
        '
        Me.blade3.BackColor = System.Drawing.Color.Transparent
        Me.blade3.BackgroundImage = CType(resources.GetObject("blade3.BackgroundImage"), System.Drawing.Image)
        Me.blade3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.blade3.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.blade3.Location = New System.Drawing.Point(173, 109)
        Me.blade3.Name = "blade3"
        Me.blade3.Size = New System.Drawing.Size(268, 51)
        Me.blade3.TabIndex = 2
        Me.tool_tip_blade.SetToolTip(Me.blade3, "Left-click the module slot to add/remove a Compute Module." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The module will be populated b" & _
                "y the values selected in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the on the dropdown menus on the right of the screen")
        '
        'blade2
        '
        Me.blade2.BackColor = System.Drawing.Color.Transparent
        Me.blade2.BackgroundImage = CType(resources.GetObject("blade2.BackgroundImage"), System.Drawing.Image)
        Me.blade2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.blade2.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.blade2.Location = New System.Drawing.Point(173, 57)
        Me.blade2.Name = "blade2"
        Me.blade2.Size = New System.Drawing.Size(268, 51)
        Me.blade2.TabIndex = 1
        Me.tool_tip_blade.SetToolTip(Me.blade2, "Left-click the module slot to add/remove a Compute Module." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The module will be populated b" & _
                "y the values selected in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the on the dropdown menus on the right of the screen")
        '
        'blade1
        '
        Me.blade1.BackColor = System.Drawing.Color.Transparent
        Me.blade1.BackgroundImage = CType(resources.GetObject("blade1.BackgroundImage"), System.Drawing.Image)
        Me.blade1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.blade1.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.blade1.Location = New System.Drawing.Point(173, 4)
        Me.blade1.Name = "blade1"
        Me.blade1.Size = New System.Drawing.Size(268, 51)
        Me.blade1.TabIndex = 0
        Me.tool_tip_blade.SetToolTip(Me.blade1, "Left-click the module slot to add/remove a Compute Module." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The module will be populated b" & _
                "y the values selected in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "the on the dropdown menus on the right of the screen")
        '
        'hdd14
        '
        Me.hdd14.BackColor = System.Drawing.Color.Transparent
        Me.hdd14.BackgroundImage = CType(resources.GetObject("hdd14.BackgroundImage"), System.Drawing.Image)
        Me.hdd14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd14.Location = New System.Drawing.Point(142, 139)
        Me.hdd14.Name = "hdd14"
        Me.hdd14.Size = New System.Drawing.Size(16, 94)
        Me.hdd14.TabIndex = 12
        Me.tool_tip_blade.SetToolTip(Me.hdd14, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd12
        '
        Me.hdd12.BackColor = System.Drawing.Color.Transparent
        Me.hdd12.BackgroundImage = CType(resources.GetObject("hdd12.BackgroundImage"), System.Drawing.Image)
        Me.hdd12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd12.Controls.Add(Me.Panel9)
        Me.hdd12.Location = New System.Drawing.Point(107, 139)
        Me.hdd12.Name = "hdd12"
        Me.hdd12.Size = New System.Drawing.Size(16, 94)
        Me.hdd12.TabIndex = 17
        Me.tool_tip_blade.SetToolTip(Me.hdd12, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Location = New System.Drawing.Point(17, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(16, 94)
        Me.Panel9.TabIndex = 11
        '
        'psu4
        '
        Me.psu4.BackColor = System.Drawing.Color.Transparent
        Me.psu4.BackgroundImage = My.Resources.Resources.psufiller
        Me.psu4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.psu4.Controls.Add(Me.Panel15)
        Me.psu4.Location = New System.Drawing.Point(358, 606)
        Me.psu4.Name = "psu4"
        Me.psu4.Size = New System.Drawing.Size(126, 62)
        Me.psu4.TabIndex = 8
        Me.tool_tip_hdd.SetToolTip(Me.psu4, "Left-click the PSU slot to view details, or add/remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a power supply using the contr" & _
                "ols on the right of the page")
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.Location = New System.Drawing.Point(0, 49)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(268, 51)
        Me.Panel15.TabIndex = 5
        '
        'hdd7
        '
        Me.hdd7.BackColor = System.Drawing.Color.Transparent
        Me.hdd7.BackgroundImage = CType(resources.GetObject("hdd7.BackgroundImage"), System.Drawing.Image)
        Me.hdd7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd7.Location = New System.Drawing.Point(142, 17)
        Me.hdd7.Name = "hdd7"
        Me.hdd7.Size = New System.Drawing.Size(16, 94)
        Me.hdd7.TabIndex = 12
        Me.tool_tip_hdd.SetToolTip(Me.hdd7, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd13
        '
        Me.hdd13.BackColor = System.Drawing.Color.Transparent
        Me.hdd13.BackgroundImage = CType(resources.GetObject("hdd13.BackgroundImage"), System.Drawing.Image)
        Me.hdd13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd13.Location = New System.Drawing.Point(124, 139)
        Me.hdd13.Name = "hdd13"
        Me.hdd13.Size = New System.Drawing.Size(16, 94)
        Me.hdd13.TabIndex = 18
        Me.tool_tip_hdd.SetToolTip(Me.hdd13, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd6
        '
        Me.hdd6.BackColor = System.Drawing.Color.Transparent
        Me.hdd6.BackgroundImage = CType(resources.GetObject("hdd6.BackgroundImage"), System.Drawing.Image)
        Me.hdd6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd6.Location = New System.Drawing.Point(124, 17)
        Me.hdd6.Name = "hdd6"
        Me.hdd6.Size = New System.Drawing.Size(16, 94)
        Me.hdd6.TabIndex = 11
        Me.tool_tip_hdd.SetToolTip(Me.hdd6, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd5
        '
        Me.hdd5.BackColor = System.Drawing.Color.Transparent
        Me.hdd5.BackgroundImage = CType(resources.GetObject("hdd5.BackgroundImage"), System.Drawing.Image)
        Me.hdd5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd5.Controls.Add(Me.Panel3)
        Me.hdd5.Location = New System.Drawing.Point(107, 17)
        Me.hdd5.Name = "hdd5"
        Me.hdd5.Size = New System.Drawing.Size(16, 94)
        Me.hdd5.TabIndex = 10
        Me.tool_tip_hdd.SetToolTip(Me.hdd5, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Location = New System.Drawing.Point(17, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(16, 94)
        Me.Panel3.TabIndex = 11
        '
        'hdd11
        '
        Me.hdd11.BackColor = System.Drawing.Color.Transparent
        Me.hdd11.BackgroundImage = CType(resources.GetObject("hdd11.BackgroundImage"), System.Drawing.Image)
        Me.hdd11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd11.Location = New System.Drawing.Point(90, 139)
        Me.hdd11.Name = "hdd11"
        Me.hdd11.Size = New System.Drawing.Size(16, 94)
        Me.hdd11.TabIndex = 16
        Me.tool_tip_hdd.SetToolTip(Me.hdd11, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd4
        '
        Me.hdd4.BackColor = System.Drawing.Color.Transparent
        Me.hdd4.BackgroundImage = CType(resources.GetObject("hdd4.BackgroundImage"), System.Drawing.Image)
        Me.hdd4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd4.Location = New System.Drawing.Point(90, 17)
        Me.hdd4.Name = "hdd4"
        Me.hdd4.Size = New System.Drawing.Size(16, 94)
        Me.hdd4.TabIndex = 9
        Me.tool_tip_hdd.SetToolTip(Me.hdd4, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd10
        '
        Me.hdd10.BackColor = System.Drawing.Color.Transparent
        Me.hdd10.BackgroundImage = CType(resources.GetObject("hdd10.BackgroundImage"), System.Drawing.Image)
        Me.hdd10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd10.Location = New System.Drawing.Point(72, 139)
        Me.hdd10.Name = "hdd10"
        Me.hdd10.Size = New System.Drawing.Size(16, 94)
        Me.hdd10.TabIndex = 15
        Me.tool_tip_hdd.SetToolTip(Me.hdd10, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd3
        '
        Me.hdd3.BackColor = System.Drawing.Color.Transparent
        Me.hdd3.BackgroundImage = CType(resources.GetObject("hdd3.BackgroundImage"), System.Drawing.Image)
        Me.hdd3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd3.Location = New System.Drawing.Point(72, 17)
        Me.hdd3.Name = "hdd3"
        Me.hdd3.Size = New System.Drawing.Size(16, 94)
        Me.hdd3.TabIndex = 8
        Me.tool_tip_hdd.SetToolTip(Me.hdd3, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd9
        '
        Me.hdd9.BackColor = System.Drawing.Color.Transparent
        Me.hdd9.BackgroundImage = CType(resources.GetObject("hdd9.BackgroundImage"), System.Drawing.Image)
        Me.hdd9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd9.Location = New System.Drawing.Point(55, 139)
        Me.hdd9.Name = "hdd9"
        Me.hdd9.Size = New System.Drawing.Size(16, 94)
        Me.hdd9.TabIndex = 14
        Me.tool_tip_hdd.SetToolTip(Me.hdd9, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd2
        '
        Me.hdd2.BackColor = System.Drawing.Color.Transparent
        Me.hdd2.BackgroundImage = CType(resources.GetObject("hdd2.BackgroundImage"), System.Drawing.Image)
        Me.hdd2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd2.Location = New System.Drawing.Point(55, 17)
        Me.hdd2.Name = "hdd2"
        Me.hdd2.Size = New System.Drawing.Size(16, 94)
        Me.hdd2.TabIndex = 7
        Me.tool_tip_hdd.SetToolTip(Me.hdd2, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd8
        '
        Me.hdd8.BackColor = System.Drawing.Color.Transparent
        Me.hdd8.BackgroundImage = CType(resources.GetObject("hdd8.BackgroundImage"), System.Drawing.Image)
        Me.hdd8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd8.Location = New System.Drawing.Point(38, 139)
        Me.hdd8.Name = "hdd8"
        Me.hdd8.Size = New System.Drawing.Size(16, 94)
        Me.hdd8.TabIndex = 13
        Me.tool_tip_hdd.SetToolTip(Me.hdd8, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'hdd1
        '
        Me.hdd1.BackColor = System.Drawing.Color.Transparent
        Me.hdd1.BackgroundImage = CType(resources.GetObject("hdd1.BackgroundImage"), System.Drawing.Image)
        Me.hdd1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.hdd1.Location = New System.Drawing.Point(38, 17)
        Me.hdd1.Name = "hdd1"
        Me.hdd1.Size = New System.Drawing.Size(16, 94)
        Me.hdd1.TabIndex = 6
        Me.tool_tip_hdd.SetToolTip(Me.hdd1, "Left-click the HDD slot to add or remove a hard drive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or by using the controls on the r" & _
                "ight of the page")
        '
        'psu3
        '
        Me.psu3.BackColor = System.Drawing.Color.Transparent
        Me.psu3.BackgroundImage = My.Resources.Resources.psufiller
        Me.psu3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.psu3.Controls.Add(Me.Panel13)
        Me.psu3.Location = New System.Drawing.Point(358, 545)
        Me.psu3.Name = "psu3"
        Me.psu3.Size = New System.Drawing.Size(126, 62)
        Me.psu3.TabIndex = 8
        Me.tool_tip_psu.SetToolTip(Me.psu3, "Left-click the PSU slot to view details, or add/remove" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a power supply using the contr" & _
                "ols on the right of the page")
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.Location = New System.Drawing.Point(0, 49)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(268, 51)
        Me.Panel13.TabIndex = 5
        '
        'timer_about
        '
        Me.timer_about.Interval = 5000
        '
        'StorageController
        '
        Me.StorageController.Controls.Add(Me.storage_model)
        Me.StorageController.Controls.Add(Me.add_storage)
        Me.StorageController.Controls.Add(Me.Label9)
        Me.StorageController.Location = New System.Drawing.Point(494, 329)
        Me.StorageController.Name = "StorageController"
        Me.StorageController.Size = New System.Drawing.Size(492, 52)
        Me.StorageController.TabIndex = 75
        Me.StorageController.TabStop = False
        Me.StorageController.Text = "Redundant Storage Controller"
        '
        'storage_model
        '
        Me.storage_model.DataSource = Me.STORAGEBindingSource
        Me.storage_model.DisplayMember = "MODEL"
        Me.storage_model.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.storage_model.FormattingEnabled = True
        Me.storage_model.Location = New System.Drawing.Point(126, 18)
        Me.storage_model.Name = "storage_model"
        Me.storage_model.Size = New System.Drawing.Size(110, 21)
        Me.storage_model.TabIndex = 18
        Me.storage_model.ValueMember = "MODEL"
        '
        'STORAGEBindingSource
        '
        Me.STORAGEBindingSource.DataMember = "STORAGE"
        Me.STORAGEBindingSource.DataSource = Me.HardwareDataSet
        '
        'add_storage
        '
        Me.add_storage.Location = New System.Drawing.Point(355, 18)
        Me.add_storage.Name = "add_storage"
        Me.add_storage.Size = New System.Drawing.Size(105, 21)
        Me.add_storage.TabIndex = 19
        Me.add_storage.Text = "Add / Remove"
        Me.add_storage.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Model"
        '
        'io3
        '
        Me.io3.BackColor = System.Drawing.Color.Transparent
        Me.io3.BackgroundImage = My.Resources.Resources.iofiller
        Me.io3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.io3.Location = New System.Drawing.Point(272, 480)
        Me.io3.Name = "io3"
        Me.io3.Size = New System.Drawing.Size(38, 184)
        Me.io3.TabIndex = 9
        '
        'io4
        '
        Me.io4.BackColor = System.Drawing.Color.Transparent
        Me.io4.BackgroundImage = My.Resources.Resources.iofiller
        Me.io4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.io4.Location = New System.Drawing.Point(314, 480)
        Me.io4.Name = "io4"
        Me.io4.Size = New System.Drawing.Size(35, 184)
        Me.io4.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.chassis
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.blade6)
        Me.Panel1.Controls.Add(Me.blade5)
        Me.Panel1.Controls.Add(Me.blade4)
        Me.Panel1.Controls.Add(Me.blade3)
        Me.Panel1.Controls.Add(Me.blade2)
        Me.Panel1.Controls.Add(Me.blade1)
        Me.Panel1.Controls.Add(Me.hdd14)
        Me.Panel1.Controls.Add(Me.hdd7)
        Me.Panel1.Controls.Add(Me.hdd13)
        Me.Panel1.Controls.Add(Me.hdd6)
        Me.Panel1.Controls.Add(Me.hdd12)
        Me.Panel1.Controls.Add(Me.hdd5)
        Me.Panel1.Controls.Add(Me.hdd11)
        Me.Panel1.Controls.Add(Me.hdd4)
        Me.Panel1.Controls.Add(Me.hdd10)
        Me.Panel1.Controls.Add(Me.hdd3)
        Me.Panel1.Controls.Add(Me.hdd9)
        Me.Panel1.Controls.Add(Me.hdd2)
        Me.Panel1.Controls.Add(Me.hdd8)
        Me.Panel1.Controls.Add(Me.hdd1)
        Me.Panel1.Location = New System.Drawing.Point(12, 92)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(476, 325)
        Me.Panel1.TabIndex = 69
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.chassis_back
        Me.PictureBox2.Location = New System.Drawing.Point(10, 418)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(476, 294)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 61
        Me.PictureBox2.TabStop = False
        '
        'BLADESTableAdapter
        '
        Me.BLADESTableAdapter.ClearBeforeFill = True
        '
        'PROCESSORSTableAdapter
        '
        Me.PROCESSORSTableAdapter.ClearBeforeFill = True
        '
        'HBA_MODULESTableAdapter
        '
        Me.HBA_MODULESTableAdapter.ClearBeforeFill = True
        '
        'HARD_DISKSTableAdapter
        '
        Me.HARD_DISKSTableAdapter.ClearBeforeFill = True
        '
        'ETHERNETTableAdapter
        '
        Me.ETHERNETTableAdapter.ClearBeforeFill = True
        '
        'STORAGETableAdapter
        '
        Me.STORAGETableAdapter.ClearBeforeFill = True
        '
        'POWER_SUPPLYTableAdapter
        '
        Me.POWER_SUPPLYTableAdapter.ClearBeforeFill = True
        '
        'MEMORYTableAdapter
        '
        Me.MEMORYTableAdapter.ClearBeforeFill = True
        '
        'TxtProcessorPower2
        '
        Me.TxtProcessorPower2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PROCESSORSBindingSource, "POWER (W) 2", True))
        Me.TxtProcessorPower2.Location = New System.Drawing.Point(319, 126)
        Me.TxtProcessorPower2.Name = "TxtProcessorPower2"
        Me.TxtProcessorPower2.Size = New System.Drawing.Size(0, 20)
        Me.TxtProcessorPower2.TabIndex = 76
        '
        'Form_Chassis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 710)
        Me.Controls.Add(Me.io3)
        Me.Controls.Add(Me.io4)
        Me.Controls.Add(Me.psu4)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StorageController)
        Me.Controls.Add(Me.psu3)
        Me.Controls.Add(Me.ChassisPower)
        Me.Controls.Add(Me.StorageConfiguration)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ComputeModuleConfiguration)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PowerConfiguration)
        Me.Controls.Add(Me.SwitchModule)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 748)
        Me.Name = "Form_Chassis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chassis Configuration"
        Me.ChassisPower.ResumeLayout(False)
        Me.ChassisPower.PerformLayout()
        Me.PowerConfiguration.ResumeLayout(False)
        Me.PowerConfiguration.PerformLayout()
        CType(Me.POWERSUPPLYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SwitchModule.ResumeLayout(False)
        Me.SwitchModule.PerformLayout()
        CType(Me.ETHERNETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StorageConfiguration.ResumeLayout(False)
        Me.StorageConfiguration.PerformLayout()
        CType(Me.HARDDISKSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.contextmenu_storage.ResumeLayout(False)
        Me.contextmenu_psu.ResumeLayout(False)
        Me.contextmenu_blade.ResumeLayout(False)
        CType(Me.BLADESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.contextmenu_hdd.ResumeLayout(False)
        Me.ComputeModuleConfiguration.ResumeLayout(False)
        Me.ComputeModuleConfiguration.PerformLayout()
        CType(Me.MEMORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HBAMODULESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROCESSORSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.blade6.ResumeLayout(False)
        Me.blade5.ResumeLayout(False)
        Me.blade4.ResumeLayout(False)
        Me.hdd12.ResumeLayout(False)
        Me.psu4.ResumeLayout(False)
        Me.hdd5.ResumeLayout(False)
        Me.psu3.ResumeLayout(False)
        Me.StorageController.ResumeLayout(False)
        Me.StorageController.PerformLayout()
        CType(Me.STORAGEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControlArray1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
