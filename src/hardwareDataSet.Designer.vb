Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("hardwareDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class hardwareDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableBLADES As BLADESDataTable
    
    Private tableMEMORY As MEMORYDataTable
    
    Private tablePROCESSORS As PROCESSORSDataTable
    
    Private tableHARD_DISKS As HARD_DISKSDataTable
    
    Private tableHBA_MODULES As HBA_MODULESDataTable
    
    Private tablePOWER_SUPPLY As POWER_SUPPLYDataTable
    
    Private tableETHERNET As ETHERNETDataTable
    
    Private tableSTORAGE As STORAGEDataTable
    
    Private tableCHASSIS As CHASSISDataTable
    
    Private tableMEZZ_CARD As MEZZ_CARDDataTable
    
    Private tableSWITCH_MODULE As SWITCH_MODULEDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("BLADES")) Is Nothing) Then
                MyBase.Tables.Add(New BLADESDataTable(ds.Tables("BLADES")))
            End If
            If (Not (ds.Tables("MEMORY")) Is Nothing) Then
                MyBase.Tables.Add(New MEMORYDataTable(ds.Tables("MEMORY")))
            End If
            If (Not (ds.Tables("PROCESSORS")) Is Nothing) Then
                MyBase.Tables.Add(New PROCESSORSDataTable(ds.Tables("PROCESSORS")))
            End If
            If (Not (ds.Tables("HARD DISKS")) Is Nothing) Then
                MyBase.Tables.Add(New HARD_DISKSDataTable(ds.Tables("HARD DISKS")))
            End If
            If (Not (ds.Tables("HBA MODULES")) Is Nothing) Then
                MyBase.Tables.Add(New HBA_MODULESDataTable(ds.Tables("HBA MODULES")))
            End If
            If (Not (ds.Tables("POWER SUPPLY")) Is Nothing) Then
                MyBase.Tables.Add(New POWER_SUPPLYDataTable(ds.Tables("POWER SUPPLY")))
            End If
            If (Not (ds.Tables("ETHERNET")) Is Nothing) Then
                MyBase.Tables.Add(New ETHERNETDataTable(ds.Tables("ETHERNET")))
            End If
            If (Not (ds.Tables("STORAGE")) Is Nothing) Then
                MyBase.Tables.Add(New STORAGEDataTable(ds.Tables("STORAGE")))
            End If
            If (Not (ds.Tables("CHASSIS")) Is Nothing) Then
                MyBase.Tables.Add(New CHASSISDataTable(ds.Tables("CHASSIS")))
            End If
            If (Not (ds.Tables("MEZZ CARD")) Is Nothing) Then
                MyBase.Tables.Add(New MEZZ_CARDDataTable(ds.Tables("MEZZ CARD")))
            End If
            If (Not (ds.Tables("SWITCH MODULE")) Is Nothing) Then
                MyBase.Tables.Add(New SWITCH_MODULEDataTable(ds.Tables("SWITCH MODULE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BLADES() As BLADESDataTable
        Get
            Return Me.tableBLADES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MEMORY() As MEMORYDataTable
        Get
            Return Me.tableMEMORY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROCESSORS() As PROCESSORSDataTable
        Get
            Return Me.tablePROCESSORS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HARD_DISKS() As HARD_DISKSDataTable
        Get
            Return Me.tableHARD_DISKS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HBA_MODULES() As HBA_MODULESDataTable
        Get
            Return Me.tableHBA_MODULES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POWER_SUPPLY() As POWER_SUPPLYDataTable
        Get
            Return Me.tablePOWER_SUPPLY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ETHERNET() As ETHERNETDataTable
        Get
            Return Me.tableETHERNET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property [STORAGE]() As STORAGEDataTable
        Get
            Return Me.tableSTORAGE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CHASSIS() As CHASSISDataTable
        Get
            Return Me.tableCHASSIS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MEZZ_CARD() As MEZZ_CARDDataTable
        Get
            Return Me.tableMEZZ_CARD
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property [SWITCH_MODULE]() As SWITCH_MODULEDataTable
        Get
            Return Me.tableSWITCH_MODULE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As hardwareDataSet = CType(MyBase.Clone,hardwareDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("BLADES")) Is Nothing) Then
                MyBase.Tables.Add(New BLADESDataTable(ds.Tables("BLADES")))
            End If
            If (Not (ds.Tables("MEMORY")) Is Nothing) Then
                MyBase.Tables.Add(New MEMORYDataTable(ds.Tables("MEMORY")))
            End If
            If (Not (ds.Tables("PROCESSORS")) Is Nothing) Then
                MyBase.Tables.Add(New PROCESSORSDataTable(ds.Tables("PROCESSORS")))
            End If
            If (Not (ds.Tables("HARD DISKS")) Is Nothing) Then
                MyBase.Tables.Add(New HARD_DISKSDataTable(ds.Tables("HARD DISKS")))
            End If
            If (Not (ds.Tables("HBA MODULES")) Is Nothing) Then
                MyBase.Tables.Add(New HBA_MODULESDataTable(ds.Tables("HBA MODULES")))
            End If
            If (Not (ds.Tables("POWER SUPPLY")) Is Nothing) Then
                MyBase.Tables.Add(New POWER_SUPPLYDataTable(ds.Tables("POWER SUPPLY")))
            End If
            If (Not (ds.Tables("ETHERNET")) Is Nothing) Then
                MyBase.Tables.Add(New ETHERNETDataTable(ds.Tables("ETHERNET")))
            End If
            If (Not (ds.Tables("STORAGE")) Is Nothing) Then
                MyBase.Tables.Add(New STORAGEDataTable(ds.Tables("STORAGE")))
            End If
            If (Not (ds.Tables("CHASSIS")) Is Nothing) Then
                MyBase.Tables.Add(New CHASSISDataTable(ds.Tables("CHASSIS")))
            End If
            If (Not (ds.Tables("MEZZ CARD")) Is Nothing) Then
                MyBase.Tables.Add(New MEZZ_CARDDataTable(ds.Tables("MEZZ CARD")))
            End If
            If (Not (ds.Tables("SWITCH MODULE")) Is Nothing) Then
                MyBase.Tables.Add(New SWITCH_MODULEDataTable(ds.Tables("SWITCH MODULE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBLADES = CType(MyBase.Tables("BLADES"),BLADESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLADES) Is Nothing) Then
                Me.tableBLADES.InitVars
            End If
        End If
        Me.tableMEMORY = CType(MyBase.Tables("MEMORY"),MEMORYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMEMORY) Is Nothing) Then
                Me.tableMEMORY.InitVars
            End If
        End If
        Me.tablePROCESSORS = CType(MyBase.Tables("PROCESSORS"),PROCESSORSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROCESSORS) Is Nothing) Then
                Me.tablePROCESSORS.InitVars
            End If
        End If
        Me.tableHARD_DISKS = CType(MyBase.Tables("HARD DISKS"),HARD_DISKSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHARD_DISKS) Is Nothing) Then
                Me.tableHARD_DISKS.InitVars
            End If
        End If
        Me.tableHBA_MODULES = CType(MyBase.Tables("HBA MODULES"),HBA_MODULESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHBA_MODULES) Is Nothing) Then
                Me.tableHBA_MODULES.InitVars
            End If
        End If
        Me.tablePOWER_SUPPLY = CType(MyBase.Tables("POWER SUPPLY"),POWER_SUPPLYDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOWER_SUPPLY) Is Nothing) Then
                Me.tablePOWER_SUPPLY.InitVars
            End If
        End If
        Me.tableETHERNET = CType(MyBase.Tables("ETHERNET"),ETHERNETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableETHERNET) Is Nothing) Then
                Me.tableETHERNET.InitVars
            End If
        End If
        Me.tableSTORAGE = CType(MyBase.Tables("STORAGE"),STORAGEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSTORAGE) Is Nothing) Then
                Me.tableSTORAGE.InitVars
            End If
        End If
        Me.tableCHASSIS = CType(MyBase.Tables("CHASSIS"),CHASSISDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHASSIS) Is Nothing) Then
                Me.tableCHASSIS.InitVars
            End If
        End If
        Me.tableMEZZ_CARD = CType(MyBase.Tables("MEZZ CARD"),MEZZ_CARDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMEZZ_CARD) Is Nothing) Then
                Me.tableMEZZ_CARD.InitVars
            End If
        End If
        Me.tableSWITCH_MODULE = CType(MyBase.Tables("SWITCH MODULE"),SWITCH_MODULEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSWITCH_MODULE) Is Nothing) Then
                Me.tableSWITCH_MODULE.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "hardwareDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/hardwareDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBLADES = New BLADESDataTable()
        MyBase.Tables.Add(Me.tableBLADES)
        Me.tableMEMORY = New MEMORYDataTable()
        MyBase.Tables.Add(Me.tableMEMORY)
        Me.tablePROCESSORS = New PROCESSORSDataTable()
        MyBase.Tables.Add(Me.tablePROCESSORS)
        Me.tableHARD_DISKS = New HARD_DISKSDataTable()
        MyBase.Tables.Add(Me.tableHARD_DISKS)
        Me.tableHBA_MODULES = New HBA_MODULESDataTable()
        MyBase.Tables.Add(Me.tableHBA_MODULES)
        Me.tablePOWER_SUPPLY = New POWER_SUPPLYDataTable()
        MyBase.Tables.Add(Me.tablePOWER_SUPPLY)
        Me.tableETHERNET = New ETHERNETDataTable()
        MyBase.Tables.Add(Me.tableETHERNET)
        Me.tableSTORAGE = New STORAGEDataTable()
        MyBase.Tables.Add(Me.tableSTORAGE)
        Me.tableCHASSIS = New CHASSISDataTable()
        MyBase.Tables.Add(Me.tableCHASSIS)
        Me.tableMEZZ_CARD = New MEZZ_CARDDataTable()
        MyBase.Tables.Add(Me.tableMEZZ_CARD)
        Me.tableSWITCH_MODULE = New SWITCH_MODULEDataTable()
        MyBase.Tables.Add(Me.tableSWITCH_MODULE)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBLADES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMEMORY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePROCESSORS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHARD_DISKS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHBA_MODULES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePOWER_SUPPLY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeETHERNET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSTORAGE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCHASSIS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMEZZ_CARD() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSWITCH_MODULE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As hardwareDataSet = New hardwareDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
