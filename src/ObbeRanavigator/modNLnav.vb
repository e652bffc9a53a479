Namespace ObbeRanavigator
Module modNLnav

    ''' <summary>
    ''' The program's database connection: Nothing until the program opens one.
    ''' </summary>
    Public DataBaseConnection As OleDb.OleDbConnection

    Public Sub CloseDataBaseConnection()
        If DataBaseConnection IsNot Nothing Then
            DataBaseConnection.Close()
            DataBaseConnection = Nothing
        End If
    End Sub
End Module
End Namespace
