Option Strict Off
Option Explicit On

Partial Public Class hardwareDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MEMORYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMODEL As Global.System.Data.DataColumn
        
        Private _columnSIZE__MB_ As Global.System.Data.DataColumn
        
        Private _columnSPEED__MHz_ As Global.System.Data.DataColumn
        
        Private _columnIDLE_POWER__W_ As Global.System.Data.DataColumn
        
        Private _columnPOWER__W_ As Global.System.Data.DataColumn
        
        Private columnRevision As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MEMORY"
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
        Public ReadOnly Property _SIZE__MB_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSIZE__MB_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SPEED__MHz_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPEED__MHz_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _IDLE_POWER__W_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnIDLE_POWER__W_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _POWER__W_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPOWER__W_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RevisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevision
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MEMORYRow
            Get
                Return CType(Me.Rows(index),MEMORYRow)
            End Get
        End Property
        
        Public Event MEMORYRowChanging As MEMORYRowChangeEventHandler
        
        Public Event MEMORYRowChanged As MEMORYRowChangeEventHandler
        
        Public Event MEMORYRowDeleting As MEMORYRowChangeEventHandler
        
        Public Event MEMORYRowDeleted As MEMORYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMEMORYRow(ByVal row As MEMORYRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMEMORYRow(ByVal MODEL As String, ByVal _SIZE__MB_ As String, ByVal _SPEED__MHz_ As String, ByVal _IDLE_POWER__W_ As String, ByVal _POWER__W_ As String, ByVal Revision As Integer) As MEMORYRow
            Dim rowMEMORYRow As MEMORYRow = CType(Me.NewRow,MEMORYRow)
            Dim columnValuesArray() As Object = New Object() {MODEL, _SIZE__MB_, _SPEED__MHz_, _IDLE_POWER__W_, _POWER__W_, Revision}
            rowMEMORYRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMEMORYRow)
            Return rowMEMORYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMODEL(ByVal MODEL As String) As MEMORYRow
            Return CType(Me.Rows.Find(New Object() {MODEL}),MEMORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MEMORYDataTable = CType(MyBase.Clone,MEMORYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MEMORYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMODEL = MyBase.Columns("MODEL")
            Me._columnSIZE__MB_ = MyBase.Columns("SIZE (MB)")
            Me._columnSPEED__MHz_ = MyBase.Columns("SPEED (MHz)")
            Me._columnIDLE_POWER__W_ = MyBase.Columns("IDLE POWER (W)")
            Me._columnPOWER__W_ = MyBase.Columns("POWER (W)")
            Me.columnRevision = MyBase.Columns("Revision")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL)
            Me._columnSIZE__MB_ = New Global.System.Data.DataColumn("SIZE (MB)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSIZE__MB_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSIZE__MB_")
            Me._columnSIZE__MB_.ExtendedProperties.Add("Generator_UserColumnName", "SIZE (MB)")
            MyBase.Columns.Add(Me._columnSIZE__MB_)
            Me._columnSPEED__MHz_ = New Global.System.Data.DataColumn("SPEED (MHz)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPEED__MHz_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPEED__MHz_")
            Me._columnSPEED__MHz_.ExtendedProperties.Add("Generator_UserColumnName", "SPEED (MHz)")
            MyBase.Columns.Add(Me._columnSPEED__MHz_)
            Me._columnIDLE_POWER__W_ = New Global.System.Data.DataColumn("IDLE POWER (W)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIDLE_POWER__W_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIDLE_POWER__W_")
            Me._columnIDLE_POWER__W_.ExtendedProperties.Add("Generator_UserColumnName", "IDLE POWER (W)")
            MyBase.Columns.Add(Me._columnIDLE_POWER__W_)
            Me._columnPOWER__W_ = New Global.System.Data.DataColumn("POWER (W)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPOWER__W_")
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_UserColumnName", "POWER (W)")
            MyBase.Columns.Add(Me._columnPOWER__W_)
            Me.columnRevision = New Global.System.Data.DataColumn("Revision", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevision)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMODEL}, true))
            Me.columnMODEL.AllowDBNull = false
            Me.columnMODEL.Unique = true
            Me.columnMODEL.MaxLength = 50
            Me._columnSIZE__MB_.MaxLength = 50
            Me._columnSPEED__MHz_.MaxLength = 50
            Me._columnIDLE_POWER__W_.MaxLength = 50
            Me._columnPOWER__W_.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMEMORYRow() As MEMORYRow
            Return CType(Me.NewRow,MEMORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MEMORYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MEMORYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MEMORYRowChangedEvent) Is Nothing) Then
                RaiseEvent MEMORYRowChanged(Me, New MEMORYRowChangeEvent(CType(e.Row,MEMORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MEMORYRowChangingEvent) Is Nothing) Then
                RaiseEvent MEMORYRowChanging(Me, New MEMORYRowChangeEvent(CType(e.Row,MEMORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MEMORYRowDeletedEvent) Is Nothing) Then
                RaiseEvent MEMORYRowDeleted(Me, New MEMORYRowChangeEvent(CType(e.Row,MEMORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MEMORYRowDeletingEvent) Is Nothing) Then
                RaiseEvent MEMORYRowDeleting(Me, New MEMORYRowChangeEvent(CType(e.Row,MEMORYRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMEMORYRow(ByVal row As MEMORYRow)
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
            attribute2.FixedValue = "MEMORYDataTable"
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
    Public Class MEMORYRow
        Inherits Global.System.Data.DataRow
        
        Private tableMEMORY As MEMORYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMEMORY = CType(Me.Table,MEMORYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableMEMORY.MODELColumn),String)
            End Get
            Set
                Me(Me.tableMEMORY.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SIZE__MB_() As String
            Get
                Try 
                    Return CType(Me(Me.tableMEMORY._SIZE__MB_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIZE (MB)' in table 'MEMORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMEMORY._SIZE__MB_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SPEED__MHz_() As String
            Get
                Try 
                    Return CType(Me(Me.tableMEMORY._SPEED__MHz_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEED (MHz)' in table 'MEMORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMEMORY._SPEED__MHz_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _IDLE_POWER__W_() As String
            Get
                Try 
                    Return CType(Me(Me.tableMEMORY._IDLE_POWER__W_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDLE POWER (W)' in table 'MEMORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMEMORY._IDLE_POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As String
            Get
                Try 
                    Return CType(Me(Me.tableMEMORY._POWER__W_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'MEMORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMEMORY._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Revision() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMEMORY.RevisionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Revision' in table 'MEMORY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMEMORY.RevisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SIZE__MB_Null() As Boolean
            Return Me.IsNull(Me.tableMEMORY._SIZE__MB_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SIZE__MB_Null()
            Me(Me.tableMEMORY._SIZE__MB_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SPEED__MHz_Null() As Boolean
            Return Me.IsNull(Me.tableMEMORY._SPEED__MHz_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SPEED__MHz_Null()
            Me(Me.tableMEMORY._SPEED__MHz_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_IDLE_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tableMEMORY._IDLE_POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_IDLE_POWER__W_Null()
            Me(Me.tableMEMORY._IDLE_POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tableMEMORY._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            Me(Me.tableMEMORY._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevisionNull() As Boolean
            Return Me.IsNull(Me.tableMEMORY.RevisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevisionNull()
            Me(Me.tableMEMORY.RevisionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MEMORYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MEMORYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MEMORYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MEMORYRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Tells the handler whether the row was added, changed, deleted and so on, which
                ' decides whether its values can still be read.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub MEMORYRowChangeEventHandler(ByVal sender As Object, ByVal e As MEMORYRowChangeEvent)
    
End Class
