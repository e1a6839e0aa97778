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
    Partial Public Class PROCESSORSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMODEL As Global.System.Data.DataColumn
        
        Private _columnSPEED__GHz_ As Global.System.Data.DataColumn
        
        Private _columnSPEED__GHz_1 As Global.System.Data.DataColumn
        
        Private _columnPOWER__W_ As Global.System.Data.DataColumn
        
        Private columnCORE As Global.System.Data.DataColumn
        
        Private columnTYPE As Global.System.Data.DataColumn
        
        Private _columnPOWER__W__2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PROCESSORS"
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
        Public ReadOnly Property _SPEED__GHz_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPEED__GHz_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SPEED__GHz_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPEED__GHz_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _POWER__W_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPOWER__W_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCORE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _POWER__W__2Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPOWER__W__2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROCESSORSRow
            Get
                Return CType(Me.Rows(index),PROCESSORSRow)
            End Get
        End Property
        
        Public Event PROCESSORSRowChanging As PROCESSORSRowChangeEventHandler
        
        Public Event PROCESSORSRowChanged As PROCESSORSRowChangeEventHandler
        
        Public Event PROCESSORSRowDeleting As PROCESSORSRowChangeEventHandler
        
        Public Event PROCESSORSRowDeleted As PROCESSORSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPROCESSORSRow(ByVal row As PROCESSORSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPROCESSORSRow(ByVal MODEL As String, ByVal _SPEED__GHz_ As Short, ByVal _SPEED__GHz_1 As Double, ByVal _POWER__W_ As Integer, ByVal CORE As Integer, ByVal TYPE As String, ByVal _POWER__W__2 As Integer) As PROCESSORSRow
            Dim rowPROCESSORSRow As PROCESSORSRow = CType(Me.NewRow,PROCESSORSRow)
            Dim columnValuesArray() As Object = New Object() {MODEL, _SPEED__GHz_, _SPEED__GHz_1, _POWER__W_, CORE, TYPE, _POWER__W__2}
            rowPROCESSORSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROCESSORSRow)
            Return rowPROCESSORSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMODEL(ByVal MODEL As String) As PROCESSORSRow
            Return CType(Me.Rows.Find(New Object() {MODEL}),PROCESSORSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROCESSORSDataTable = CType(MyBase.Clone,PROCESSORSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROCESSORSDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMODEL = MyBase.Columns("MODEL")
            Me._columnSPEED__GHz_ = MyBase.Columns("SPEED (GHz)")
            Me._columnSPEED__GHz_1 = MyBase.Columns("SPEED (GHz)1")
            Me._columnPOWER__W_ = MyBase.Columns("POWER (W)")
            Me.columnCORE = MyBase.Columns("CORE")
            Me.columnTYPE = MyBase.Columns("TYPE")
            Me._columnPOWER__W__2 = MyBase.Columns("POWER (W) 2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMODEL = New Global.System.Data.DataColumn("MODEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL)
            Me._columnSPEED__GHz_ = New Global.System.Data.DataColumn("SPEED (GHz)", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPEED__GHz_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPEED__GHz_")
            Me._columnSPEED__GHz_.ExtendedProperties.Add("Generator_UserColumnName", "SPEED (GHz)")
            MyBase.Columns.Add(Me._columnSPEED__GHz_)
            Me._columnSPEED__GHz_1 = New Global.System.Data.DataColumn("SPEED (GHz)1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPEED__GHz_1.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPEED__GHz_1")
            Me._columnSPEED__GHz_1.ExtendedProperties.Add("Generator_UserColumnName", "SPEED (GHz)1")
            MyBase.Columns.Add(Me._columnSPEED__GHz_1)
            Me._columnPOWER__W_ = New Global.System.Data.DataColumn("POWER (W)", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPOWER__W_")
            Me._columnPOWER__W_.ExtendedProperties.Add("Generator_UserColumnName", "POWER (W)")
            MyBase.Columns.Add(Me._columnPOWER__W_)
            Me.columnCORE = New Global.System.Data.DataColumn("CORE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCORE)
            Me.columnTYPE = New Global.System.Data.DataColumn("TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTYPE)
            Me._columnPOWER__W__2 = New Global.System.Data.DataColumn("POWER (W) 2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPOWER__W__2.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPOWER__W__2")
            Me._columnPOWER__W__2.ExtendedProperties.Add("Generator_UserColumnName", "POWER (W) 2")
            MyBase.Columns.Add(Me._columnPOWER__W__2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMODEL}, true))
            Me.columnMODEL.AllowDBNull = false
            Me.columnMODEL.Unique = true
            Me.columnMODEL.MaxLength = 50
            Me._columnSPEED__GHz_1.Caption = "SPEED (GHz)"
            Me.columnTYPE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPROCESSORSRow() As PROCESSORSRow
            Return CType(Me.NewRow,PROCESSORSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROCESSORSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROCESSORSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROCESSORSRowChangedEvent) Is Nothing) Then
                RaiseEvent PROCESSORSRowChanged(Me, New PROCESSORSRowChangeEvent(CType(e.Row,PROCESSORSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROCESSORSRowChangingEvent) Is Nothing) Then
                RaiseEvent PROCESSORSRowChanging(Me, New PROCESSORSRowChangeEvent(CType(e.Row,PROCESSORSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PROCESSORSRowDeletedEvent) Is Nothing) Then
                RaiseEvent PROCESSORSRowDeleted(Me, New PROCESSORSRowChangeEvent(CType(e.Row,PROCESSORSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PROCESSORSRowDeletingEvent) Is Nothing) Then
                RaiseEvent PROCESSORSRowDeleting(Me, New PROCESSORSRowChangeEvent(CType(e.Row,PROCESSORSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePROCESSORSRow(ByVal row As PROCESSORSRow)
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
            attribute2.FixedValue = "PROCESSORSDataTable"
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
    Public Class PROCESSORSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROCESSORS As PROCESSORSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROCESSORS = CType(Me.Table,PROCESSORSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tablePROCESSORS.MODELColumn),String)
            End Get
            Set
                Me(Me.tablePROCESSORS.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SPEED__GHz_() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePROCESSORS._SPEED__GHz_Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEED (GHz)' in table 'PROCESSORS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROCESSORS._SPEED__GHz_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SPEED__GHz_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePROCESSORS._SPEED__GHz_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEED (GHz)1' in table 'PROCESSORS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROCESSORS._SPEED__GHz_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROCESSORS._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'PROCESSORS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROCESSORS._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CORE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROCESSORS.COREColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CORE' in table 'PROCESSORS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROCESSORS.COREColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROCESSORS.TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPE' in table 'PROCESSORS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROCESSORS.TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W__2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROCESSORS._POWER__W__2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W) 2' in table 'PROCESSORS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROCESSORS._POWER__W__2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SPEED__GHz_Null() As Boolean
            Return Me.IsNull(Me.tablePROCESSORS._SPEED__GHz_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SPEED__GHz_Null()
            Me(Me.tablePROCESSORS._SPEED__GHz_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_SPEED__GHz_1Null() As Boolean
            Return Me.IsNull(Me.tablePROCESSORS._SPEED__GHz_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_SPEED__GHz_1Null()
            Me(Me.tablePROCESSORS._SPEED__GHz_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tablePROCESSORS._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            Me(Me.tablePROCESSORS._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCORENull() As Boolean
            Return Me.IsNull(Me.tablePROCESSORS.COREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCORENull()
            Me(Me.tablePROCESSORS.COREColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPENull() As Boolean
            Return Me.IsNull(Me.tablePROCESSORS.TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPENull()
            Me(Me.tablePROCESSORS.TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W__2Null() As Boolean
            Return Me.IsNull(Me.tablePROCESSORS._POWER__W__2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W__2Null()
            Me(Me.tablePROCESSORS._POWER__W__2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PROCESSORSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PROCESSORSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PROCESSORSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PROCESSORSRow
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
    
    Public Delegate Sub PROCESSORSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROCESSORSRowChangeEvent)
    
End Class
