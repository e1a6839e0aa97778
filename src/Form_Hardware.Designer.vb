<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Hardware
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.page_blade = New System.Windows.Forms.TabPage
        Me.DataGridView_blade = New System.Windows.Forms.DataGridView
        Me.MODELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SOCKETSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIMMSLOTSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EXPANSIONSLOTSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IDLEPOWERWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LOWPOWERWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AVERAGEPOWERWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MAXPOWERWDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BLADESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HardwareDataSet = New Mod_Server_Power.hardwareDataSet
        Me.page_hdd = New System.Windows.Forms.TabPage
        Me.DataGridView_hdd = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HARDDISKSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.page_processor = New System.Windows.Forms.TabPage
        Me.DataGridView_processors = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PROCESSORSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.page_memory = New System.Windows.Forms.TabPage
        Me.DataGridView_memory = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MEMORYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.page_io = New System.Windows.Forms.TabPage
        Me.DataGridView_io = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IOMODULESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.page_hba = New System.Windows.Forms.TabPage
        Me.DataGridView_hba = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HBAMODULESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.page_power = New System.Windows.Forms.TabPage
        Me.DataGridView_psu = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.POWERSUPPLYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitHardwareConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpTopicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BLADESTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.BLADESTableAdapter
        Me.HARD_DISKSTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.HARD_DISKSTableAdapter
        Me.PROCESSORSTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.PROCESSORSTableAdapter
        Me.MEMORYTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.MEMORYTableAdapter
        Me.HBA_MODULESTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.HBA_MODULESTableAdapter
        Me.POWER_SUPPLYTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.POWER_SUPPLYTableAdapter
        Me.ETHERNETTableAdapter = New Mod_Server_Power.hardwareDataSetTableAdapters.ETHERNETTableAdapter
        Me.TabControl1.SuspendLayout()
        Me.page_blade.SuspendLayout()
        CType(Me.DataGridView_blade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLADESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardwareDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page_hdd.SuspendLayout()
        CType(Me.DataGridView_hdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HARDDISKSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page_processor.SuspendLayout()
        CType(Me.DataGridView_processors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROCESSORSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page_memory.SuspendLayout()
        CType(Me.DataGridView_memory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MEMORYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page_io.SuspendLayout()
        CType(Me.DataGridView_io, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IOMODULESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page_hba.SuspendLayout()
        CType(Me.DataGridView_hba, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HBAMODULESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.page_power.SuspendLayout()
        CType(Me.DataGridView_psu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POWERSUPPLYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.page_blade)
        Me.TabControl1.Controls.Add(Me.page_hdd)
        Me.TabControl1.Controls.Add(Me.page_processor)
        Me.TabControl1.Controls.Add(Me.page_memory)
        Me.TabControl1.Controls.Add(Me.page_io)
        Me.TabControl1.Controls.Add(Me.page_hba)
        Me.TabControl1.Controls.Add(Me.page_power)
        Me.TabControl1.Location = New System.Drawing.Point(2, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(564, 288)
        Me.TabControl1.TabIndex = 0
        '
        'page_blade
        '
        Me.page_blade.Controls.Add(Me.DataGridView_blade)
        Me.page_blade.Location = New System.Drawing.Point(4, 22)
        Me.page_blade.Name = "page_blade"
        Me.page_blade.Padding = New System.Windows.Forms.Padding(3)
        Me.page_blade.Size = New System.Drawing.Size(556, 262)
        Me.page_blade.TabIndex = 0
        Me.page_blade.Text = "BLADES"
        Me.page_blade.UseVisualStyleBackColor = True
        '
        'DataGridView_blade
        '
        Me.DataGridView_blade.AllowUserToResizeRows = False
        Me.DataGridView_blade.AutoGenerateColumns = False
        Me.DataGridView_blade.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_blade.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MODELDataGridViewTextBoxColumn, Me.SOCKETSDataGridViewTextBoxColumn, Me.DIMMSLOTSDataGridViewTextBoxColumn, Me.EXPANSIONSLOTSDataGridViewTextBoxColumn, Me.IDLEPOWERWDataGridViewTextBoxColumn, Me.LOWPOWERWDataGridViewTextBoxColumn, Me.AVERAGEPOWERWDataGridViewTextBoxColumn, Me.MAXPOWERWDataGridViewTextBoxColumn})
        Me.DataGridView_blade.DataSource = Me.BLADESBindingSource
        Me.DataGridView_blade.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView_blade.Name = "DataGridView_blade"
        Me.DataGridView_blade.Size = New System.Drawing.Size(546, 250)
        Me.DataGridView_blade.TabIndex = 0
        '
        'MODELDataGridViewTextBoxColumn
        '
        Me.MODELDataGridViewTextBoxColumn.DataPropertyName = "MODEL"
        Me.MODELDataGridViewTextBoxColumn.HeaderText = "MODEL"
        Me.MODELDataGridViewTextBoxColumn.Name = "MODELDataGridViewTextBoxColumn"
        '
        'SOCKETSDataGridViewTextBoxColumn
        '
        Me.SOCKETSDataGridViewTextBoxColumn.DataPropertyName = "SOCKETS"
        Me.SOCKETSDataGridViewTextBoxColumn.HeaderText = "SOCKETS"
        Me.SOCKETSDataGridViewTextBoxColumn.Name = "SOCKETSDataGridViewTextBoxColumn"
        '
        'DIMMSLOTSDataGridViewTextBoxColumn
        '
        Me.DIMMSLOTSDataGridViewTextBoxColumn.DataPropertyName = "DIMM SLOTS"
        Me.DIMMSLOTSDataGridViewTextBoxColumn.HeaderText = "DIMM SLOTS"
        Me.DIMMSLOTSDataGridViewTextBoxColumn.Name = "DIMMSLOTSDataGridViewTextBoxColumn"
        '
        'EXPANSIONSLOTSDataGridViewTextBoxColumn
        '
        Me.EXPANSIONSLOTSDataGridViewTextBoxColumn.DataPropertyName = "EXPANSION SLOTS"
        Me.EXPANSIONSLOTSDataGridViewTextBoxColumn.HeaderText = "EXPANSION SLOTS"
        Me.EXPANSIONSLOTSDataGridViewTextBoxColumn.Name = "EXPANSIONSLOTSDataGridViewTextBoxColumn"
        '
        'IDLEPOWERWDataGridViewTextBoxColumn
        '
        Me.IDLEPOWERWDataGridViewTextBoxColumn.DataPropertyName = "IDLE POWER (W)"
        Me.IDLEPOWERWDataGridViewTextBoxColumn.HeaderText = "IDLE POWER (W)"
        Me.IDLEPOWERWDataGridViewTextBoxColumn.Name = "IDLEPOWERWDataGridViewTextBoxColumn"
        '
        'LOWPOWERWDataGridViewTextBoxColumn
        '
        Me.LOWPOWERWDataGridViewTextBoxColumn.DataPropertyName = "LOW POWER (W)"
        Me.LOWPOWERWDataGridViewTextBoxColumn.HeaderText = "LOW POWER (W)"
        Me.LOWPOWERWDataGridViewTextBoxColumn.Name = "LOWPOWERWDataGridViewTextBoxColumn"
        '
        'AVERAGEPOWERWDataGridViewTextBoxColumn
        '
        Me.AVERAGEPOWERWDataGridViewTextBoxColumn.DataPropertyName = "AVERAGE POWER (W)"
        Me.AVERAGEPOWERWDataGridViewTextBoxColumn.HeaderText = "AVERAGE POWER (W)"
        Me.AVERAGEPOWERWDataGridViewTextBoxColumn.Name = "AVERAGEPOWERWDataGridViewTextBoxColumn"
        '
        'MAXPOWERWDataGridViewTextBoxColumn
        '
        Me.MAXPOWERWDataGridViewTextBoxColumn.DataPropertyName = "POWER (W)"
        Me.MAXPOWERWDataGridViewTextBoxColumn.HeaderText = "MAX POWER (W)"
        Me.MAXPOWERWDataGridViewTextBoxColumn.Name = "MAXPOWERWDataGridViewTextBoxColumn"
        '
        'BLADESBindingSource
        '
        Me.BLADESBindingSource.DataMember = "BLADES"
        Me.BLADESBindingSource.DataSource = Me.HardwareDataSet
        '
        'HardwareDataSet
        '
        Me.HardwareDataSet.DataSetName = "hardwareDataSet"
        Me.HardwareDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'page_hdd
        '
        Me.page_hdd.Controls.Add(Me.DataGridView_hdd)
        Me.page_hdd.Location = New System.Drawing.Point(4, 22)
        Me.page_hdd.Name = "page_hdd"
        Me.page_hdd.Padding = New System.Windows.Forms.Padding(3)
        Me.page_hdd.Size = New System.Drawing.Size(556, 262)
        Me.page_hdd.TabIndex = 1
        Me.page_hdd.Text = "HARD DISKS"
        Me.page_hdd.UseVisualStyleBackColor = True
        '
        'DataGridView_hdd
        '
        Me.DataGridView_hdd.AutoGenerateColumns = False
        Me.DataGridView_hdd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_hdd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.DataGridView_hdd.DataSource = Me.HARDDISKSBindingSource
        Me.DataGridView_hdd.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView_hdd.Name = "DataGridView_hdd"
        Me.DataGridView_hdd.Size = New System.Drawing.Size(546, 250)
        Me.DataGridView_hdd.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MODEL"
        Me.DataGridViewTextBoxColumn1.HeaderText = "MODEL"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn5.HeaderText = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn8.HeaderText = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn6.HeaderText = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "POWER (W)"
        Me.DataGridViewTextBoxColumn7.HeaderText = "MAX POWER (W)"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'HARDDISKSBindingSource
        '
        Me.HARDDISKSBindingSource.DataMember = "HARD DISKS"
        Me.HARDDISKSBindingSource.DataSource = Me.HardwareDataSet
        '
        'page_processor
        '
        Me.page_processor.Controls.Add(Me.DataGridView_processors)
        Me.page_processor.Location = New System.Drawing.Point(4, 22)
        Me.page_processor.Name = "page_processor"
        Me.page_processor.Size = New System.Drawing.Size(556, 262)
        Me.page_processor.TabIndex = 4
        Me.page_processor.Text = "PROCESSORS"
        Me.page_processor.UseVisualStyleBackColor = True
        '
        'DataGridView_processors
        '
        Me.DataGridView_processors.AutoGenerateColumns = False
        Me.DataGridView_processors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_processors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridView_processors.DataSource = Me.PROCESSORSBindingSource
        Me.DataGridView_processors.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView_processors.Name = "DataGridView_processors"
        Me.DataGridView_processors.Size = New System.Drawing.Size(546, 250)
        Me.DataGridView_processors.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MODEL"
        Me.DataGridViewTextBoxColumn2.HeaderText = "MODEL"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn10.HeaderText = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn13.HeaderText = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn11.HeaderText = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "POWER (W)"
        Me.DataGridViewTextBoxColumn12.HeaderText = "MAX POWER (W)"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'PROCESSORSBindingSource
        '
        Me.PROCESSORSBindingSource.DataMember = "PROCESSORS"
        Me.PROCESSORSBindingSource.DataSource = Me.HardwareDataSet
        '
        'page_memory
        '
        Me.page_memory.Controls.Add(Me.DataGridView_memory)
        Me.page_memory.Location = New System.Drawing.Point(4, 22)
        Me.page_memory.Name = "page_memory"
        Me.page_memory.Size = New System.Drawing.Size(556, 262)
        Me.page_memory.TabIndex = 6
        Me.page_memory.Text = "MEMORY"
        Me.page_memory.UseVisualStyleBackColor = True
        '
        'DataGridView_memory
        '
        Me.DataGridView_memory.AutoGenerateColumns = False
        Me.DataGridView_memory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_memory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17})
        Me.DataGridView_memory.DataSource = Me.MEMORYBindingSource
        Me.DataGridView_memory.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView_memory.Name = "DataGridView_memory"
        Me.DataGridView_memory.Size = New System.Drawing.Size(546, 250)
        Me.DataGridView_memory.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MODEL"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MODEL"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn15.HeaderText = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn18.HeaderText = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn16.HeaderText = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "POWER (W)"
        Me.DataGridViewTextBoxColumn17.HeaderText = "MAX POWER (W)"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'MEMORYBindingSource
        '
        Me.MEMORYBindingSource.DataMember = "MEMORY"
        Me.MEMORYBindingSource.DataSource = Me.HardwareDataSet
        '
        'page_io
        '
        Me.page_io.Controls.Add(Me.DataGridView_io)
        Me.page_io.Location = New System.Drawing.Point(4, 22)
        Me.page_io.Name = "page_io"
        Me.page_io.Size = New System.Drawing.Size(556, 262)
        Me.page_io.TabIndex = 3
        Me.page_io.Text = "I/O MODULES"
        Me.page_io.UseVisualStyleBackColor = True
        '
        'DataGridView_io
        '
        Me.DataGridView_io.AutoGenerateColumns = False
        Me.DataGridView_io.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_io.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.DataGridView_io.DataSource = Me.IOMODULESBindingSource
        Me.DataGridView_io.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView_io.Name = "DataGridView_io"
        Me.DataGridView_io.Size = New System.Drawing.Size(546, 250)
        Me.DataGridView_io.TabIndex = 1
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "MODEL"
        Me.DataGridViewTextBoxColumn4.HeaderText = "MODEL"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn19.HeaderText = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn22.HeaderText = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn20.HeaderText = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "POWER (W)"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MAX POWER (W)"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'IOMODULESBindingSource
        '
        Me.IOMODULESBindingSource.DataMember = "ETHERNET"
        Me.IOMODULESBindingSource.DataSource = Me.HardwareDataSet
        '
        'page_hba
        '
        Me.page_hba.Controls.Add(Me.DataGridView_hba)
        Me.page_hba.Location = New System.Drawing.Point(4, 22)
        Me.page_hba.Name = "page_hba"
        Me.page_hba.Size = New System.Drawing.Size(556, 262)
        Me.page_hba.TabIndex = 5
        Me.page_hba.Text = "HBA'S"
        Me.page_hba.UseVisualStyleBackColor = True
        '
        'DataGridView_hba
        '
        Me.DataGridView_hba.AutoGenerateColumns = False
        Me.DataGridView_hba.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_hba.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26})
        Me.DataGridView_hba.DataSource = Me.HBAMODULESBindingSource
        Me.DataGridView_hba.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView_hba.Name = "DataGridView_hba"
        Me.DataGridView_hba.Size = New System.Drawing.Size(546, 250)
        Me.DataGridView_hba.TabIndex = 1
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "MODEL"
        Me.DataGridViewTextBoxColumn9.HeaderText = "MODEL"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn24.HeaderText = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn27.HeaderText = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn25.HeaderText = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "POWER (W)"
        Me.DataGridViewTextBoxColumn26.HeaderText = "MAX POWER (W)"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'HBAMODULESBindingSource
        '
        Me.HBAMODULESBindingSource.DataMember = "HBA MODULES"
        Me.HBAMODULESBindingSource.DataSource = Me.HardwareDataSet
        '
        'page_power
        '
        Me.page_power.Controls.Add(Me.DataGridView_psu)
        Me.page_power.Location = New System.Drawing.Point(4, 22)
        Me.page_power.Name = "page_power"
        Me.page_power.Size = New System.Drawing.Size(556, 262)
        Me.page_power.TabIndex = 2
        Me.page_power.Text = "POWER UNITS"
        Me.page_power.UseVisualStyleBackColor = True
        '
        'DataGridView_psu
        '
        Me.DataGridView_psu.AutoGenerateColumns = False
        Me.DataGridView_psu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_psu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.DataGridView_psu.DataSource = Me.POWERSUPPLYBindingSource
        Me.DataGridView_psu.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView_psu.Name = "DataGridView_psu"
        Me.DataGridView_psu.Size = New System.Drawing.Size(546, 250)
        Me.DataGridView_psu.TabIndex = 1
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "MODEL"
        Me.DataGridViewTextBoxColumn14.HeaderText = "MODEL"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn29.HeaderText = "IDLE POWER (W)"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn32.HeaderText = "LOW POWER (W)"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn30.HeaderText = "AVERAGE POWER (W)"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "POWER (W)"
        Me.DataGridViewTextBoxColumn31.HeaderText = "MAX POWER (W)"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'POWERSUPPLYBindingSource
        '
        Me.POWERSUPPLYBindingSource.DataMember = "POWER SUPPLY"
        Me.POWERSUPPLYBindingSource.DataSource = Me.HardwareDataSet
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(568, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitHardwareConfigToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitHardwareConfigToolStripMenuItem
        '
        Me.ExitHardwareConfigToolStripMenuItem.Name = "ExitHardwareConfigToolStripMenuItem"
        Me.ExitHardwareConfigToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitHardwareConfigToolStripMenuItem.Text = "Close Editor"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpTopicsToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpTopicsToolStripMenuItem
        '
        Me.HelpTopicsToolStripMenuItem.Name = "HelpTopicsToolStripMenuItem"
        Me.HelpTopicsToolStripMenuItem.Size = New System.Drawing.Size(128, 22)
        Me.HelpTopicsToolStripMenuItem.Text = "Help Topics"
        '
        'BLADESTableAdapter
        '
        Me.BLADESTableAdapter.ClearBeforeFill = True
        '
        'HARD_DISKSTableAdapter
        '
        Me.HARD_DISKSTableAdapter.ClearBeforeFill = True
        '
        'PROCESSORSTableAdapter
        '
        Me.PROCESSORSTableAdapter.ClearBeforeFill = True
        '
        'MEMORYTableAdapter
        '
        Me.MEMORYTableAdapter.ClearBeforeFill = True
        '
        'HBA_MODULESTableAdapter
        '
        Me.HBA_MODULESTableAdapter.ClearBeforeFill = True
        '
        'POWER_SUPPLYTableAdapter
        '
        Me.POWER_SUPPLYTableAdapter.ClearBeforeFill = True
        '
        'ETHERNETTableAdapter
        '
        Me.ETHERNETTableAdapter.ClearBeforeFill = True
        '
        'Form_Hardware
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(568, 315)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form_Hardware"
        Me.Text = "Hardware Configuration"
        Me.TabControl1.ResumeLayout(False)
        Me.page_blade.ResumeLayout(False)
        CType(Me.DataGridView_blade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLADESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardwareDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page_hdd.ResumeLayout(False)
        CType(Me.DataGridView_hdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HARDDISKSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page_processor.ResumeLayout(False)
        CType(Me.DataGridView_processors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROCESSORSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page_memory.ResumeLayout(False)
        CType(Me.DataGridView_memory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MEMORYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page_io.ResumeLayout(False)
        CType(Me.DataGridView_io, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IOMODULESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page_hba.ResumeLayout(False)
        CType(Me.DataGridView_hba, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HBAMODULESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.page_power.ResumeLayout(False)
        CType(Me.DataGridView_psu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POWERSUPPLYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents page_blade As System.Windows.Forms.TabPage
    Friend WithEvents page_hdd As System.Windows.Forms.TabPage
    Friend WithEvents page_power As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents page_processor As System.Windows.Forms.TabPage
    Friend WithEvents page_memory As System.Windows.Forms.TabPage
    Friend WithEvents page_io As System.Windows.Forms.TabPage
    Friend WithEvents page_hba As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView_blade As System.Windows.Forms.DataGridView
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitHardwareConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpTopicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HardwareDataSet As Mod_Server_Power.hardwareDataSet
    Friend WithEvents BLADESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BLADESTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.BLADESTableAdapter
    Friend WithEvents DataGridView_hdd As System.Windows.Forms.DataGridView
    Friend WithEvents HARDDISKSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HARD_DISKSTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.HARD_DISKSTableAdapter
    Friend WithEvents DataGridView_processors As System.Windows.Forms.DataGridView
    Friend WithEvents PROCESSORSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PROCESSORSTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.PROCESSORSTableAdapter
    Friend WithEvents DataGridView_memory As System.Windows.Forms.DataGridView
    Friend WithEvents MEMORYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MEMORYTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.MEMORYTableAdapter
    Friend WithEvents DataGridView_io As System.Windows.Forms.DataGridView
    Friend WithEvents IOMODULESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView_hba As System.Windows.Forms.DataGridView
    Friend WithEvents HBAMODULESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HBA_MODULESTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.HBA_MODULESTableAdapter
    Friend WithEvents DataGridView_psu As System.Windows.Forms.DataGridView
    Friend WithEvents POWERSUPPLYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents POWER_SUPPLYTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.POWER_SUPPLYTableAdapter
    Friend WithEvents ETHERNETTableAdapter As Mod_Server_Power.hardwareDataSetTableAdapters.ETHERNETTableAdapter
    Friend WithEvents MODELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SOCKETSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIMMSLOTSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EXPANSIONSLOTSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDLEPOWERWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOWPOWERWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AVERAGEPOWERWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MAXPOWERWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
