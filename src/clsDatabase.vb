Public Class clsDatabase
    Dim dbConn As System.Data.OleDb.OleDbConnection
    Dim dbAdapter As System.Data.OleDb.OleDbDataAdapter
    Dim dbCommand As System.Data.OleDb.OleDbCommand
    Dim savedPath As String

    'the catalogue that every lookup, and every TableAdapter, reads
    Friend Const connection_string As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=hardware.mdb ;User Id=admin;Password=;"

    ''' <summary>
    ''' The connection is opened once here and stays open for the object's lifetime; every lookup
    ''' below reuses it until dbClose is called.
    ''' </summary>
    Sub New()

        dbConn = New System.Data.OleDb.OleDbConnection

        ' Data Source is a relative path, so the file is looked up against the process's current
        ' working directory, which may differ from the executable's folder.
        dbConn.ConnectionString = connection_string
        'provider info has numbers 3 numbers in current provider 4.0 though MSaccess has version 2000, 2002...etc

        dbConn.Open()

    End Sub

    ''' <summary>
    ''' After this dbConn is Nothing, so any later lookup on this instance throws; a new clsDatabase
    ''' is needed to query again.
    ''' </summary>
    Sub dbClose()
        dbConn.Close()
        dbConn.Dispose()
        dbConn = Nothing
    End Sub

    'This function returns the row in the [MEMORY] table having column [MODEL] with string value matching the string provided in the function parameter
    Public Function getMemory(ByVal strModel As String) As System.Data.DataRow

        Dim dtMemory As New DataTable

        ' CreateCommand yields a new command every call, so parameters from an earlier lookup do
        ' not accumulate on the shared dbCommand field.
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text

        Dim strSQL As String = "SELECT * FROM [MEMORY] WHERE MODEL=?"

        dbCommand.CommandText = strSQL
        ' The Jet OLE DB provider binds parameters by position to each ?, not by name, so this
        ' single parameter must stay matched to the single placeholder.
        dbCommand.Parameters.AddWithValue("@MODEL", strModel)

        'Adapter that fills the data table with the query result
        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)

        'Fill the describing data table with the schema of the resultant row
        dbAdapter.Fill(dtMemory)

        'Return the first row of the result, or Nothing if the query returned no records
        If dtMemory.Rows.Count > 0 AndAlso Not dtMemory.Rows(0) Is Nothing Then
            ' Only the first matching row is returned; any other rows with the same MODEL are
            ' ignored.
            Return dtMemory.Rows(0)
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Same contract as getMemory: the first BLADES row whose MODEL equals the argument, or Nothing
    ''' when there is no match.
    ''' </summary>
    Public Function getBlade(ByVal strBladeModel As String) As DataRow

        Dim dtblade As New DataTable
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text

        dbCommand.CommandText = "SELECT * FROM [BLADES] WHERE MODEL=?"
        dbCommand.Parameters.AddWithValue("@MODEL", strBladeModel)

        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)
        ' Fill leaves an already open connection open, so the connection from New survives each
        ' lookup.
        dbAdapter.Fill(dtblade)

        If dtblade.Rows.Count > 0 AndAlso Not dtblade.Rows(0) Is Nothing Then
            Return dtblade.Rows(0)
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Returns the first PROCESSORS row for the model, or Nothing for no match; the nested checks
    ''' reach the same result as the AndAlso form used elsewhere.
    ''' </summary>
    Public Function getProcessor(ByVal strProcessorModel As String) As DataRow

        Dim dtProcessor As New DataTable
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text

        dbCommand.CommandText = "SELECT * FROM [PROCESSORS] WHERE MODEL=?"
        dbCommand.Parameters.AddWithValue("@MODEL", strProcessorModel)

        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)
        dbAdapter.Fill(dtProcessor)

        If dtProcessor.Rows.Count > 0 Then
            If Not dtProcessor.Rows(0) Is Nothing Then
                Return dtProcessor.Rows(0)
            Else
                Return Nothing
            End If
        Else
            Return Nothing
        End If

    End Function

    Public Function getExpansion(ByVal strExpansionModel As String) As DataRow

        Dim dtExpansion As New DataTable
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text

        dbCommand.CommandText = "SELECT * FROM [HBA MODULES] WHERE MODEL=?"
        dbCommand.Parameters.AddWithValue("@MODEL", strExpansionModel)

        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)
        dbAdapter.Fill(dtExpansion)

        If dtExpansion.Rows.Count > 0 AndAlso Not dtExpansion.Rows(0) Is Nothing Then
            Return dtExpansion.Rows(0)
        Else
            Return Nothing
        End If

    End Function

    Public Function getHdd(ByVal strHddModel As String) As DataRow

        Dim dtHdd As New DataTable
        Dim strSQL As String
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text


        strSQL = "SELECT * FROM [HARD DISKS] WHERE MODEL=?"


        dbCommand.CommandText = strSQL
        dbCommand.Parameters.AddWithValue("@MODEL", strHddModel)

        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)
        dbAdapter.Fill(dtHdd)

        If dtHdd.Rows.Count > 0 AndAlso Not dtHdd.Rows(0) Is Nothing Then
            Return dtHdd.Rows(0)
        Else
            Return Nothing
        End If

    End Function

    Public Function getStorage(ByVal strStorageModel As String) As DataRow

        Dim dtStorage As New DataTable
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text


        dbCommand.CommandText = "SELECT * FROM [STORAGE] WHERE MODEL=?"
        dbCommand.Parameters.AddWithValue("@MODEL", strStorageModel)

        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)
        dbAdapter.Fill(dtStorage)

        If dtStorage.Rows.Count > 0 AndAlso Not dtStorage.Rows(0) Is Nothing Then
            Return dtStorage.Rows(0)
        Else
            Return Nothing
        End If

    End Function

    Public Function getEthernet(ByVal strEthernetModel As String) As DataRow

        Dim dtEthernet As New DataTable
        Dim strSQL As String
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text

        strSQL = "SELECT * FROM [ETHERNET] WHERE MODEL=?"

        dbCommand.CommandText = strSQL
        dbCommand.Parameters.AddWithValue("@MODEL", strEthernetModel)

        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)
        dbAdapter.Fill(dtEthernet)

        If dtEthernet.Rows.Count > 0 AndAlso Not dtEthernet.Rows(0) Is Nothing Then
            Return dtEthernet.Rows(0)
        Else
            Return Nothing
        End If

    End Function


    Public Function getPSU(ByVal strPsuModel As String) As DataRow

        Dim dtPsu As New DataTable
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text


        dbCommand.CommandText = "SELECT * FROM [POWER SUPPLY] WHERE MODEL=?"
        dbCommand.Parameters.AddWithValue("@MODEL", strPsuModel)

        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)
        dbAdapter.Fill(dtPsu)

        If dtPsu.Rows.Count > 0 AndAlso Not dtPsu.Rows(0) Is Nothing Then
            Return dtPsu.Rows(0)
        Else
            Return Nothing
        End If

    End Function

    Public Function getChassis(ByVal strChassis As String) As DataRow
        'Sets the structure of a data table that will hold the incoming recd
        Dim dtChassis As New DataTable
        'Create the db command to run a select query    
        dbCommand = dbConn.CreateCommand
        dbCommand.CommandType = CommandType.Text

        'SQL query to select all rows from Chassis table where the name is equal to the passed string argument
        Dim strSQL As String = "SELECT * FROM [CHASSIS] WHERE MODEL=?"

        'Attach the SQL string to the command object
        dbCommand.CommandText = strSQL
        dbCommand.Parameters.AddWithValue("@MODEL", strChassis)

        'Adapter that fills the data table with the query result
        dbAdapter = New System.Data.OleDb.OleDbDataAdapter(dbCommand)

        'Fill the describing data table with the schema of the resultant row
        dbAdapter.Fill(dtChassis)

        'Return the first row of the result, or Nothing if the query returned no records
        If dtChassis.Rows.Count > 0 AndAlso Not dtChassis.Rows(0) Is Nothing Then
            Return dtChassis.Rows(0)
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' ValueIfNull is returned for Nothing, for DBNull, and for an empty string only when
    ''' treatEmptyStringAsNull is True.
    ''' </summary>
    Public Shared Function function_null(ByVal Value As Object, ByVal ValueIfNull As Object, Optional ByVal treatEmptyStringAsNull As Boolean = False) As Object
        If Value Is Nothing Then
            Return ValueIfNull
        End If
        If IsDBNull(Value) Then
            Return ValueIfNull
        End If
        ' AndAlso short-circuits, so CStr is applied only after Value is known to be a String.
        If treatEmptyStringAsNull AndAlso TypeOf (Value) Is String AndAlso CStr(Value) = String.Empty Then
            Return ValueIfNull
        End If
        Return 1
    End Function

End Class
