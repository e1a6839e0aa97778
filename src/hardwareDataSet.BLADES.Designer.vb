Option Strict Off
Option Explicit On

Partial Public Class hardwareDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BLADESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMODEL As Global.System.Data.DataColumn
        
        Private columnSOCKETS As Global.System.Data.DataColumn
        
        Private columnDIMM_SLOTS As Global.System.Data.DataColumn
        
        Private columnEXPANSION_SLOTS As Global.System.Data.DataColumn
        
        Private _columnPOWER__W_ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "BLADES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MODELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SOCKETSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOCKETS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DIMM_SLOTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIMM_SLOTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EXPANSION_SLOTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXPANSION_SLOTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _POWER__W_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPOWER__W_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BLADESRow
            Get
                Return CType(Me.Rows(index),BLADESRow)
            End Get
        End Property
        
        Public Event BLADESRowChanging As BLADESRowChangeEventHandler
        
        Public Event BLADESRowChanged As BLADESRowChangeEventHandler
        
        Public Event BLADESRowDeleting As BLADESRowChangeEventHandler
        
        Public Event BLADESRowDeleted As BLADESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBLADESRow(ByVal row As BLADESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBLADESRow(ByVal MODEL As String, ByVal SOCKETS As Integer, ByVal DIMM_SLOTS As String, ByVal EXPANSION_SLOTS As String, ByVal _POWER__W_ As Integer) As BLADESRow
            Dim rowBLADESRow As BLADESRow = CType(Me.NewRow,BLADESRow)
            Dim columnValuesArray() As Object = New Object() {MODEL, SOCKETS, DIMM_SLOTS, EXPANSION_SLOTS, _POWER__W_}
            rowBLADESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBLADESRow)
            Return rowBLADESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMODEL(ByVal MODEL As String) As BLADESRow
            Return CType(Me.Rows.Find(New Object() {MODEL}),BLADESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BLADESDataTable = CType(MyBase.Clone,BLADESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BLADESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMODEL = MyBase.Columns("MODEL")
            Me.columnSOCKETS = MyBase.Columns("SOCKETS")
            Me.columnDIMM_SLOTS = MyBase.Columns("DIMM SLOTS")
            Me.columnEXPANSION_SLOTS = MyBase.Columns("EXPANSION SLOTS")
            Me._columnPOWER__W_ = MyBase.Columns("POWER (W)")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL)
            Me.columnSOCKETS = New Global.System.Data.DataColumn("SOCKETS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOCKETS)
            Me.columnDIMM_SLOTS = New Global.System.Data.DataColumn("DIMM SLOTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIMM_SLOTS)
            Me.columnEXPANSION_SLOTS = New Global.System.Data.DataColumn("EXPANSION SLOTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXPANSION_SLOTS)
            Me._columnPOWER__W_ = New Global.System.Data.DataColumn("POWER (W)", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPOWER__W_")
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_UserColumnName", "POWER (W)")
            MyBase.Columns.Add(Me._columnPOWER__W_)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMODEL}, true))
            Me.columnMODEL.AllowDBNull = false
            Me.columnMODEL.Unique = true
            Me.columnMODEL.MaxLength = 50
            Me.columnDIMM_SLOTS.MaxLength = 50
            Me.columnEXPANSION_SLOTS.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBLADESRow() As BLADESRow
            Return CType(Me.NewRow,BLADESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BLADESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BLADESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.BLADESRowChangedEvent) Is Nothing) Then
                RaiseEvent BLADESRowChanged(Me, New BLADESRowChangeEvent(CType(e.Row,BLADESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BLADESRowChangingEvent) Is Nothing) Then
                RaiseEvent BLADESRowChanging(Me, New BLADESRowChangeEvent(CType(e.Row,BLADESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BLADESRowDeletedEvent) Is Nothing) Then
                RaiseEvent BLADESRowDeleted(Me, New BLADESRowChangeEvent(CType(e.Row,BLADESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BLADESRowDeletingEvent) Is Nothing) Then
                RaiseEvent BLADESRowDeleting(Me, New BLADESRowChangeEvent(CType(e.Row,BLADESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBLADESRow(ByVal row As BLADESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As hardwareDataSet = New hardwareDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "BLADESDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BLADESRow
        Inherits Global.System.Data.DataRow
        
        Private tableBLADES As BLADESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBLADES = CType(Me.Table,BLADESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableBLADES.MODELColumn),String)
            End Get
            Set
                Me(Me.tableBLADES.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SOCKETS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBLADES.SOCKETSColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOCKETS' in table 'BLADES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLADES.SOCKETSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DIMM_SLOTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLADES.DIMM_SLOTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIMM SLOTS' in table 'BLADES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLADES.DIMM_SLOTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EXPANSION_SLOTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableBLADES.EXPANSION_SLOTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EXPANSION SLOTS' in table 'BLADES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLADES.EXPANSION_SLOTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableBLADES._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'BLADES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBLADES._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSOCKETSNull() As Boolean
            Return Me.IsNull(Me.tableBLADES.SOCKETSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSOCKETSNull()
            Me(Me.tableBLADES.SOCKETSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDIMM_SLOTSNull() As Boolean
            Return Me.IsNull(Me.tableBLADES.DIMM_SLOTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDIMM_SLOTSNull()
            Me(Me.tableBLADES.DIMM_SLOTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEXPANSION_SLOTSNull() As Boolean
            Return Me.IsNull(Me.tableBLADES.EXPANSION_SLOTSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEXPANSION_SLOTSNull()
            Me(Me.tableBLADES.EXPANSION_SLOTSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tableBLADES._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            Me(Me.tableBLADES._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BLADESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BLADESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BLADESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Keeps a reference to the live row, not a snapshot, so a handler that reads it later
            ' sees the row's current values.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BLADESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' When this is Delete, reading the row's current column values throws
                ' DeletedRowInaccessibleException; handlers must check the action before touching
                ' the row.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Each table has its own handler type so subscribers receive a typed row and never have to
    ''' cast a plain DataRow.
    ''' </summary>
    Public Delegate Sub BLADESRowChangeEventHandler(ByVal sender As Object, ByVal e As BLADESRowChangeEvent)
    
End Class
