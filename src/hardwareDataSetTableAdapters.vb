Namespace hardwareDataSetTableAdapters

    ''' <summary>
    ''' What the catalogue's TableAdapters share: each reads and writes one table of hardware.mdb through
    ''' System.Data.OleDb, on the connection string that clsDatabase uses.
    ''' </summary>
    Public MustInherit Class TableAdapterBase
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Name of the hardware.mdb table this adapter reads and writes, fixed by each subclass's
        ''' constructor; Update also uses it to look up the DataTable in the dataset, so the
        ''' DataTable must carry the same name as the database table.
        ''' </summary>
        Private ReadOnly tableName As String
        ''' <summary>
        ''' Built on first use by Connection and then kept, so Fill and Update on one adapter share
        ''' a single connection object.
        ''' </summary>
        Private _connection As System.Data.OleDb.OleDbConnection

        ''' <summary>
        ''' With the default True, Fill empties the DataTable first, so filling again after the
        ''' catalogue editor closes replaces the rows instead of appending copies of them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal tableName As String)
            Me.tableName = tableName
        End Sub

        Public ReadOnly Property Connection As System.Data.OleDb.OleDbConnection
            Get
                ' The connection is created here but not opened; every later call returns this
                ' same object.
                If _connection Is Nothing Then
                    _connection = New System.Data.OleDb.OleDbConnection
                    _connection.ConnectionString = clsDatabase.connection_string
                End If
                Return _connection
            End Get
        End Property

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim command As System.Data.OleDb.OleDbCommand = Connection.CreateCommand
            ' Selecting every column makes the DataTable's columns follow the database table's,
            ' and Update writes all of them back; the brackets are needed for names with spaces
            ' such as "HARD DISKS".
            command.CommandText = "SELECT * FROM [" & tableName & "]"
            Return New System.Data.OleDb.OleDbDataAdapter(command).Fill(dataTable)
        End Function

        ''' <summary>
        ''' Writes the table's added, edited and deleted rows, each keyed on its MODEL as it was read and
        ''' accepted once written, and returns how many rows of hardware.mdb changed. The connection is
        ''' left as it was found.
        ''' </summary>
        Public Function Update(ByVal dataSet As hardwareDataSet) As Integer
            Dim table As DataTable = dataSet.Tables(tableName)
            ' The order of this list fixes the order of the ? placeholders, and the values are
            ' added below in the same table.Columns order, which binding by position depends on.
            Dim columns As New List(Of String)
            For Each column As DataColumn In table.Columns
                columns.Add("[" & column.ColumnName & "]")
            Next
            ' Update closes the connection afterwards only if it opened it; a connection the
            ' caller opened stays open.
            Dim wasClosed As Boolean = Connection.State = ConnectionState.Closed
            If wasClosed Then
                Connection.Open()
            End If
            Dim changed As Integer = 0
            Try
                ' Iterates over a copy of the rows, because AcceptChanges on a deleted row removes
                ' it from table.Rows while the loop is still running.
                For Each row As DataRow In table.Rows.Cast(Of DataRow).ToArray()
                    Dim command As System.Data.OleDb.OleDbCommand = Connection.CreateCommand
                    Select Case row.RowState
                        Case DataRowState.Added
                            command.CommandText = "INSERT INTO [" & tableName & "] (" & String.Join(", ", columns) & ") VALUES (" & String.Join(", ", Enumerable.Repeat("?", columns.Count)) & ")"
                        Case DataRowState.Modified
                            ' With columns [MODEL] and [POWER (W)] this gives "UPDATE [t] SET
                            ' [MODEL] = ?, [POWER (W)] = ? WHERE [MODEL] = ?": first the current
                            ' values, then the original key.
                            command.CommandText = "UPDATE [" & tableName & "] SET " & String.Join(" = ?, ", columns) & " = ? WHERE [MODEL] = ?"
                        Case DataRowState.Deleted
                            command.CommandText = "DELETE FROM [" & tableName & "] WHERE [MODEL] = ?"
                        ' Unchanged and detached rows send no command.
                        Case Else
                            Continue For
                    End Select
                    ' A deleted row's current values can't be read, so it binds only its original
                    ' MODEL.
                    If row.RowState <> DataRowState.Deleted Then
                        For Each column As DataColumn In table.Columns
                            command.Parameters.AddWithValue("@" & column.ColumnName, row(column))
                        Next
                    End If
                    If row.RowState <> DataRowState.Added Then
                        ' The original MODEL is bound last, matching the final placeholder, so a
                        ' row whose MODEL was edited is still found under its old key.
                        command.Parameters.AddWithValue("@Original_MODEL", row("MODEL", DataRowVersion.Original))
                    End If
                    ' This adds the rows the database reports as affected; a row whose original
                    ' MODEL no longer matches adds 0 but is still accepted on the next line.
                    changed += command.ExecuteNonQuery()
                    ' After this, an edited row counts as unchanged and a deleted one is gone. A
                    ' later Update therefore skips them, and if a command throws, the rows already
                    ' written stay accepted.
                    row.AcceptChanges()
                Next
            Finally
                If wasClosed Then
                    Connection.Close()
                End If
            End Try
            Return changed
        End Function

    End Class

    Public Class BLADESTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("BLADES")
        End Sub

    End Class

    ''' <summary>
    ''' Like the other subclasses, this one only names its table; the space in the name is why Fill
    ''' and Update bracket it.
    ''' </summary>
    Public Class HARD_DISKSTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("HARD DISKS")
        End Sub

    End Class

    Public Class PROCESSORSTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("PROCESSORS")
        End Sub

    End Class

    Public Class HBA_MODULESTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("HBA MODULES")
        End Sub

    End Class

    Public Class ETHERNETTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("ETHERNET")
        End Sub

    End Class

    Public Class STORAGETableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("STORAGE")
        End Sub

    End Class

    Public Class POWER_SUPPLYTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("POWER SUPPLY")
        End Sub

    End Class

    Public Class MEMORYTableAdapter
        Inherits TableAdapterBase

        Public Sub New()
            MyBase.New("MEMORY")
        End Sub

    End Class

End Namespace
