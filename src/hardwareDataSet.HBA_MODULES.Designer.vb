Option Strict Off
Option Explicit On

Partial Public Class hardwareDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class HBA_MODULESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMODEL As Global.System.Data.DataColumn
        
        Private _columnPOWER__W_ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HBA MODULES"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HBA_MODULESRow
            Get
                Return CType(Me.Rows(index),HBA_MODULESRow)
            End Get
        End Property
        
        Public Event HBA_MODULESRowChanging As HBA_MODULESRowChangeEventHandler
        
        Public Event HBA_MODULESRowChanged As HBA_MODULESRowChangeEventHandler
        
        Public Event HBA_MODULESRowDeleting As HBA_MODULESRowChangeEventHandler
        
        Public Event HBA_MODULESRowDeleted As HBA_MODULESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddHBA_MODULESRow(ByVal row As HBA_MODULESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddHBA_MODULESRow(ByVal MODEL As String, ByVal _POWER__W_ As Integer) As HBA_MODULESRow
            Dim rowHBA_MODULESRow As HBA_MODULESRow = CType(Me.NewRow,HBA_MODULESRow)
            Dim columnValuesArray() As Object = New Object() {MODEL, _POWER__W_}
            rowHBA_MODULESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHBA_MODULESRow)
            Return rowHBA_MODULESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMODEL(ByVal MODEL As String) As HBA_MODULESRow
            Return CType(Me.Rows.Find(New Object() {MODEL}),HBA_MODULESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HBA_MODULESDataTable = CType(MyBase.Clone,HBA_MODULESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HBA_MODULESDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMODEL = MyBase.Columns("MODEL")
            Me._columnPOWER__W_ = MyBase.Columns("POWER (W)")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL)
            Me._columnPOWER__W_ = New Global.System.Data.DataColumn("POWER (W)", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPOWER__W_")
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_UserColumnName", "POWER (W)")
            MyBase.Columns.Add(Me._columnPOWER__W_)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMODEL}, true))
            Me.columnMODEL.AllowDBNull = false
            Me.columnMODEL.Unique = true
            Me.columnMODEL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHBA_MODULESRow() As HBA_MODULESRow
            Return CType(Me.NewRow,HBA_MODULESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HBA_MODULESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HBA_MODULESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HBA_MODULESRowChangedEvent) Is Nothing) Then
                RaiseEvent HBA_MODULESRowChanged(Me, New HBA_MODULESRowChangeEvent(CType(e.Row,HBA_MODULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HBA_MODULESRowChangingEvent) Is Nothing) Then
                RaiseEvent HBA_MODULESRowChanging(Me, New HBA_MODULESRowChangeEvent(CType(e.Row,HBA_MODULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HBA_MODULESRowDeletedEvent) Is Nothing) Then
                RaiseEvent HBA_MODULESRowDeleted(Me, New HBA_MODULESRowChangeEvent(CType(e.Row,HBA_MODULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HBA_MODULESRowDeletingEvent) Is Nothing) Then
                RaiseEvent HBA_MODULESRowDeleting(Me, New HBA_MODULESRowChangeEvent(CType(e.Row,HBA_MODULESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHBA_MODULESRow(ByVal row As HBA_MODULESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As hardwareDataSet = New hardwareDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "HBA_MODULESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class HBA_MODULESRow
        Inherits Global.System.Data.DataRow
        
        Private tableHBA_MODULES As HBA_MODULESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Casts the owning table once so each accessor can reach its typed column objects
            ' without recasting. The cast throws if the row was built for a table of another type.
            Me.tableHBA_MODULES = CType(Me.Table,HBA_MODULESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                ' Unlike the power getter there is no Try block and no IsMODELNull helper in this
                ' class, so a DBNull here surfaces as whatever exception the cast raises rather
                ' than as StrongTypingException.
                Return CType(Me(Me.tableHBA_MODULES.MODELColumn),String)
            End Get
            Set
                Me(Me.tableHBA_MODULES.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableHBA_MODULES._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    ' A DBNull cell cannot be cast to Integer, so the cast above throws
                    ' InvalidCastException and it is rethrown here as StrongTypingException with
                    ' the original as inner exception. Callers reading optional power values
                    ' should call Is_POWER__W_Null first rather than catch this.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'HBA MODULES' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the value as a boxed Integer; negative numbers are not rejected here.
                Me(Me.tableHBA_MODULES._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tableHBA_MODULES._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            ' The only way to clear this cell. An Integer property cannot hold a null, so Nothing
            ' passed to the setter becomes 0.
            Me(Me.tableHBA_MODULES._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HBA_MODULESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HBA_MODULESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HBA_MODULESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HBA_MODULESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub HBA_MODULESRowChangeEventHandler(ByVal sender As Object, ByVal e As HBA_MODULESRowChangeEvent)
    
End Class
