Namespace ObbeRanavigator
Module modNLnav

    ''' <summary>
    ''' The program's database connection, an OleDb one on Windows: Nothing until the program opens
    ''' one. Declared as the base class because Mono implements no OleDb.
    ''' </summary>
    Public DataBaseConnection As Common.DbConnection

    Public Sub CloseDataBaseConnection()
        If DataBaseConnection IsNot Nothing Then
            DataBaseConnection.Close()
            DataBaseConnection = Nothing
        End If
    End Sub
End Module
End Namespace
