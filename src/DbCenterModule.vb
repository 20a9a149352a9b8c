''' <summary>
''' The program's database globals: the central database's connection, the name of its connection
''' string in App.config, and the report center, the PostgreSQL schema that holds the report tables.
''' </summary>
Public Module DbCenterModule
    Public DbCenter As NpgsqlConnection
    Public Const mCnName As String = "DbCenter"
    Public Const mCnRepCenter As String = "repcenter"

    ''' <summary>
    ''' Opens a new connection to the central database into the variable passed.
    ''' </summary>
    Public Sub ConnectDbCenter(ByRef pDb As NpgsqlConnection)
        pDb = New NpgsqlConnection(ConfigurationManager.ConnectionStrings(mCnName).ConnectionString)
        pDb.Open()
    End Sub

    Public Sub DisConnectDbCenter(ByRef pDb As NpgsqlConnection)
        pDb.Close()
    End Sub
End Module
