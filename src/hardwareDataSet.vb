Option Strict Off
Option Explicit On

Partial Public Class hardwareDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HARD_DISKSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The debugger steps over members marked with this attribute, so under Just My Code an
        ''' exception thrown here is reported at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            ' Writes the shared DBNull marker, which IsNull recognises. Assigning Nothing through
            ' the Integer setter instead stores 0, a real wattage that Is_POWER__W_Null reports as
            ' not null.
            Me(Me.tableHARD_DISKS._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class POWER_SUPPLYRow
        Inherits Global.System.Data.DataRow
        
        Private tablePOWER_SUPPLY As POWER_SUPPLYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table; every accessor below depends on this being set, so it must
            ' stay the first step after the base constructor.
            Me.tablePOWER_SUPPLY = CType(Me.Table,POWER_SUPPLYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tablePOWER_SUPPLY.MODELColumn),String)
            End Get
            Set
                Me(Me.tablePOWER_SUPPLY.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePOWER_SUPPLY._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Reached when the cell holds DBNull. Any code totalling supply wattage across
                    ' rows must skip null rows via Is_POWER__W_Null, or the first empty cell
                    ' aborts the whole sum with this exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'POWER SUPPLY' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePOWER_SUPPLY._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tablePOWER_SUPPLY._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            ' Clears the wattage to DBNull. After this the getter throws until a number is
            ' assigned again.
            Me(Me.tablePOWER_SUPPLY._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ETHERNETRow
        Inherits Global.System.Data.DataRow
        
        Private tableETHERNET As ETHERNETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once at construction for the accessors below.
            Me.tableETHERNET = CType(Me.Table,ETHERNETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableETHERNET.MODELColumn),String)
            End Get
            Set
                Me(Me.tableETHERNET.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    ' Converting DBNull to Integer fails, and the catch turns that into a
                    ' StrongTypingException naming the table and column.
                    Return CType(Me(Me.tableETHERNET._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'ETHERNET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableETHERNET._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            ' Lets callers test for an empty wattage before reading, since the getter throws on
            ' DBNull.
            Return Me.IsNull(Me.tableETHERNET._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            Me(Me.tableETHERNET._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class STORAGERow
        Inherits Global.System.Data.DataRow
        
        Private tableSTORAGE As STORAGEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once at construction for the accessors below.
            Me.tableSTORAGE = CType(Me.Table,STORAGEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableSTORAGE.MODELColumn),String)
            End Get
            Set
                Me(Me.tableSTORAGE.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    ' Throws StrongTypingException via the catch below when the cell is DBNull;
                    ' check Is_POWER__W_Null first.
                    Return CType(Me(Me.tableSTORAGE._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'STORAGE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSTORAGE._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tableSTORAGE._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            ' Stores DBNull, not 0, so Is_POWER__W_Null returns True afterwards.
            Me(Me.tableSTORAGE._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MEZZ_CARDRow
        Inherits Global.System.Data.DataRow
        
        Private tableMEZZ_CARD As MEZZ_CARDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once at construction for the accessors below.
            Me.tableMEZZ_CARD = CType(Me.Table,MEZZ_CARDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableMEZZ_CARD.MODELColumn),String)
            End Get
            Set
                Me(Me.tableMEZZ_CARD.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    ' Same DBNull rule as the other power getters: test Is_POWER__W_Null before
                    ' reading.
                    Return CType(Me(Me.tableMEZZ_CARD._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'MEZZ CARD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMEZZ_CARD._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tableMEZZ_CARD._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            ' Stores DBNull so Is_POWER__W_Null returns True; the Integer setter cannot express
            ' this.
            Me(Me.tableMEZZ_CARD._POWER__W_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SWITCH_MODULERow
        Inherits Global.System.Data.DataRow
        
        Private tableSWITCH_MODULE As SWITCH_MODULEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once at construction for the accessors below.
            Me.tableSWITCH_MODULE = CType(Me.Table,SWITCH_MODULEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODEL() As String
            Get
                Return CType(Me(Me.tableSWITCH_MODULE.MODELColumn),String)
            End Get
            Set
                Me(Me.tableSWITCH_MODULE.MODELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _POWER__W_() As Integer
            Get
                Try 
                    ' Throws StrongTypingException via the catch below when the cell is DBNull.
                    Return CType(Me(Me.tableSWITCH_MODULE._POWER__W_Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POWER (W)' in table 'SWITCH MODULE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSWITCH_MODULE._POWER__W_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_POWER__W_Null() As Boolean
            Return Me.IsNull(Me.tableSWITCH_MODULE._POWER__W_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_POWER__W_Null()
            ' Stores DBNull so Is_POWER__W_Null returns True.
            Me(Me.tableSWITCH_MODULE._POWER__W_Column) = Global.System.Convert.DBNull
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HARD_DISKSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HARD_DISKSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HARD_DISKSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HARD_DISKSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' For a deleted row, check this before reading any column value.
                Return Me.eventAction
            End Get
        End Property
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class POWER_SUPPLYRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As POWER_SUPPLYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As POWER_SUPPLYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself; a handler summing supply wattage reads the
            ' current value, not the value at the time of the event.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As POWER_SUPPLYRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ETHERNETRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ETHERNETRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ETHERNETRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ETHERNETRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class STORAGERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As STORAGERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As STORAGERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As STORAGERow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MEZZ_CARDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MEZZ_CARDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MEZZ_CARDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MEZZ_CARDRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SWITCH_MODULERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SWITCH_MODULERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SWITCH_MODULERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            ' Stores a reference to the row itself; later edits to the row are visible through
            ' Row.
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SWITCH_MODULERow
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
    ''' Each table has its own handler type so subscribers receive a typed row and never have to
    ''' cast a plain DataRow.
    ''' </summary>
    Public Delegate Sub BLADESRowChangeEventHandler(ByVal sender As Object, ByVal e As BLADESRowChangeEvent)
    
    ''' <summary>
    ''' Handler for chassis row changes; e.Action must be checked before reading values of a deleted
    ''' row.
    ''' </summary>
    Public Delegate Sub CHASSISRowChangeEventHandler(ByVal sender As Object, ByVal e As CHASSISRowChangeEvent)
    
    Public Delegate Sub ETHERNETRowChangeEventHandler(ByVal sender As Object, ByVal e As ETHERNETRowChangeEvent)
    
    Public Delegate Sub HARD_DISKSRowChangeEventHandler(ByVal sender As Object, ByVal e As HARD_DISKSRowChangeEvent)
    
    Public Delegate Sub HBA_MODULESRowChangeEventHandler(ByVal sender As Object, ByVal e As HBA_MODULESRowChangeEvent)
    
    Public Delegate Sub MEMORYRowChangeEventHandler(ByVal sender As Object, ByVal e As MEMORYRowChangeEvent)
    
    Public Delegate Sub MEZZ_CARDRowChangeEventHandler(ByVal sender As Object, ByVal e As MEZZ_CARDRowChangeEvent)
    
    ''' <summary>
    ''' Handler for power supply row changes; e.Row is the live row, not a copy.
    ''' </summary>
    Public Delegate Sub POWER_SUPPLYRowChangeEventHandler(ByVal sender As Object, ByVal e As POWER_SUPPLYRowChangeEvent)
    
    Public Delegate Sub PROCESSORSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROCESSORSRowChangeEvent)
    
    Public Delegate Sub STORAGERowChangeEventHandler(ByVal sender As Object, ByVal e As STORAGERowChangeEvent)
    
    Public Delegate Sub SWITCH_MODULERowChangeEventHandler(ByVal sender As Object, ByVal e As SWITCH_MODULERowChangeEvent)
    
End Class
