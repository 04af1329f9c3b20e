''' <summary>
''' Keeps shared database objects and the connection string for the Jet database file in the
''' application folder, plus a check that this file exists.
''' </summary>
Module modConnect

    Public strPath As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\telbeZa_Calendar_data.mdb;Persist Security Info=False;Jet OLEDB:Database Password = YOUR_DB_PASSWORD"
    ''' <summary>
    ''' Not created here, so it must be assigned before use.
    ''' </summary>
    Public DB As OleDb.OleDbConnection
    Public DC As New OleDb.OleDbCommand
    Public DR As OleDb.OleDbDataReader
    Public DA As New OleDb.OleDbDataAdapter
    Dim fM As frmMain
    ''' <summary>
    ''' Checks the same file named in strPath, so it can be called before opening a connection.
    ''' </summary>
    Public Function bExist() As Boolean
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\telbeZa_Calendar_data.mdb") Then
            Return True
        Else
            Return False
        End If
    End Function
End Module
