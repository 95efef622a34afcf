Imports System.Data.OleDb
Namespace Global.ออกแบบหน้าจอV2
''' <summary>
''' The shop's database: one connection, shared by every data screen.
''' </summary>
Public Module DatabaseModule
    Public cnn As New OleDbConnection

    ''' <summary>
    ''' Every data screen calls this first in its Load; when cnn is already open it is left as it is.
    ''' The database file lies beside the program.
    ''' </summary>
    Public Sub ConnectDatabase()
        If cnn.State = ConnectionState.Open Then Exit Sub
        cnn.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & IO.Path.Combine(Application.StartupPath, "belsalix.db")
        cnn.Open()
    End Sub
End Module
End Namespace
