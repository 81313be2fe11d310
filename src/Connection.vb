Imports MySql.Data.MySqlClient

''' <summary>
    ''' Provides methods to open the connection to the database.
    ''' </summary>
Module Connection

    ''' <summary>
    ''' Stores the return true if the connection was successfully opened, or false 
    ''' if there were any errors connecting to the database
    ''' </summary>
    Private Result As Boolean

    ''' <summary>
    ''' Stores the connection string used to open the connection with the database
    ''' </summary>
    Private StrConn As String

    ''' <summary>
    ''' MySQL database connection instance
    ''' </summary>
    Public Conn As New MySqlConnection

    ''' <summary>
    ''' Open the connection to the database
    ''' </summary>
    ''' <returns>Returns true if the connection was successfully opened, or false if there were any 
    ''' errors connecting to the database</returns>
    Public Function OpenDB() As Boolean

        Try

            ' Only a closed connection is opened. In any other state nothing is tried, and the
            ' function returns the value stored by the previous call, which is False until an open
            ' succeeds.
            If Conn.State = ConnectionState.Closed Then

                StrConn = My.Settings.ConnectionString
                Conn.ConnectionString = StrConn
                Conn.Open()
                Result = True

            End If

        Catch ex As Exception

            ' Errors from Open are caught here and reported only through the False result.
            Result = False

        End Try

        Return Result

    End Function

End Module
