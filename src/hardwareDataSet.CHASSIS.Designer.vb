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
    Partial Public Class CHASSISDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMODEL As Global.System.Data.DataColumn
        
        Private columnMANAGEMENT_MODULE As Global.System.Data.DataColumn
        
        Private _columnCHASSIS__fans_etc_ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CHASSIS"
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
        Public ReadOnly Property MANAGEMENT_MODULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANAGEMENT_MODULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _CHASSIS__fans_etc_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCHASSIS__fans_etc_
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CHASSISRow
            Get
                Return CType(Me.Rows(index),CHASSISRow)
            End Get
        End Property
        
        Public Event CHASSISRowChanging As CHASSISRowChangeEventHandler
        
        Public Event CHASSISRowChanged As CHASSISRowChangeEventHandler
        
        Public Event CHASSISRowDeleting As CHASSISRowChangeEventHandler

        Public Event CHASSISRowDeleted As CHASSISRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddCHASSISRow(ByVal row As CHASSISRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddCHASSISRow(ByVal MODEL As String, ByVal MANAGEMENT_MODULE As Double, ByVal _CHASSIS__fans_etc_ As Integer) As CHASSISRow
            Dim rowCHASSISRow As CHASSISRow = CType(Me.NewRow, CHASSISRow)
            Dim columnValuesArray() As Object = New Object() {MODEL, MANAGEMENT_MODULE, _CHASSIS__fans_etc_}
            rowCHASSISRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCHASSISRow)
            Return rowCHASSISRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByMODEL(ByVal MODEL As String) As CHASSISRow
            Return CType(Me.Rows.Find(New Object() {MODEL}), CHASSISRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CHASSISDataTable = CType(MyBase.Clone, CHASSISDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CHASSISDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnMODEL = Me.Columns("MODEL")
            Me.columnMANAGEMENT_MODULE = Me.Columns("MANAGEMENT MODULE")
            Me._columnCHASSIS__fans_etc_ = Me.Columns("CHASSIS (fans etc)")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMODEL)
            Me.columnMANAGEMENT_MODULE = New Global.System.Data.DataColumn("MANAGEMENT MODULE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMANAGEMENT_MODULE)
            Me._columnCHASSIS__fans_etc_ = New Global.System.Data.DataColumn("CHASSIS (fans etc)", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCHASSIS__fans_etc_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCHASSIS__fans_etc_")
            Me._columnCHASSIS__fans_etc_.ExtendedProperties.Add("Generator_UserColumnName", "CHASSIS (fans etc)")
            Me.Columns.Add(Me._columnCHASSIS__fans_etc_)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMODEL}, True))
            Me.columnMODEL.AllowDBNull = false
            Me.columnMODEL.Unique = true
            Me.columnMODEL.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewCHASSISRow() As CHASSISRow
            Return CType(Me.NewRow, CHASSISRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CHASSISRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CHASSISRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CHASSISRowChangedEvent) Is Nothing) Then
                RaiseEvent CHASSISRowChanged(Me, New CHASSISRowChangeEvent(CType(e.Row, CHASSISRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CHASSISRowChangingEvent) Is Nothing) Then
                RaiseEvent CHASSISRowChanging(Me, New CHASSISRowChangeEvent(CType(e.Row, CHASSISRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CHASSISRowDeletedEvent) Is Nothing) Then
                RaiseEvent CHASSISRowDeleted(Me, New CHASSISRowChangeEvent(CType(e.Row, CHASSISRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CHASSISRowDeletingEvent) Is Nothing) Then
                RaiseEvent CHASSISRowDeleting(Me, New CHASSISRowChangeEvent(CType(e.Row, CHASSISRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveCHASSISRow(ByVal row As CHASSISRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "CHASSISDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    Public Class CHASSISRow
        Inherits Global.System.Data.DataRow
        
        Private tableCHASSIS As CHASSISDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once at construction for the accessors below.
            Me.tableCHASSIS = CType(Me.Table,CHASSISDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableCHASSIS.MODELColumn),String)
            End Get
            Set
                Me(Me.tableCHASSIS.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANAGEMENT_MODULE() As Double
            Get
                Try 
                    ' Checked separately from the fans column: either of the two chassis values
                    ' can be DBNull while the other holds a number, so each has its own Is...Null
                    ' test.
                    Return CType(Me(Me.tableCHASSIS.MANAGEMENT_MODULEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    ' Raised only after the Double cast fails. Check IsMANAGEMENT_MODULENull
                    ' before reading.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANAGEMENT MODULE' in table 'CHASSIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHASSIS.MANAGEMENT_MODULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _CHASSIS__fans_etc_() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCHASSIS._CHASSIS__fans_etc_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHASSIS (fans etc)' in table 'CHASSIS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCHASSIS._CHASSIS__fans_etc_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANAGEMENT_MODULENull() As Boolean
            Return Me.IsNull(Me.tableCHASSIS.MANAGEMENT_MODULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANAGEMENT_MODULENull()
            ' Clears only the management module value; the fans column is untouched.
            Me(Me.tableCHASSIS.MANAGEMENT_MODULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_CHASSIS__fans_etc_Null() As Boolean
            Return Me.IsNull(Me.tableCHASSIS._CHASSIS__fans_etc_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_CHASSIS__fans_etc_Null()
            ' Clears only the fans column; the management module value is untouched.
            Me(Me.tableCHASSIS._CHASSIS__fans_etc_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CHASSISRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CHASSISRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CHASSISRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself, including both nullable chassis values as they
            ' are when read.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CHASSISRow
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
    
    ''' <summary>
    ''' Handler for chassis row changes; e.Action must be checked before reading values of a deleted
    ''' row.
    ''' </summary>
    Public Delegate Sub CHASSISRowChangeEventHandler(ByVal sender As Object, ByVal e As CHASSISRowChangeEvent)
    
End Class
