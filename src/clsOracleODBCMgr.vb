Imports System.Data.Odbc

''' <summary>
''' Connection to the Oracle database through ODBC, and the container location lookup.
''' </summary>
Public Class clsOracleODBCMgr

    Private mConnection As OdbcConnection

    Public Sub New(ByVal ConnectionString As String)
        mConnection = New OdbcConnection(ConnectionString)
    End Sub

    ''' <summary>
    ''' Opens the connection string given; an ODBC failure is thrown to the caller.
    ''' </summary>
    Public Sub OpenDatabase(ByVal ConnectionString As String)
        mConnection.ConnectionString = ConnectionString
        mConnection.Open()
    End Sub

    Public ReadOnly Property IsOpen As Boolean
        Get
            Return mConnection.State = ConnectionState.Open
        End Get
    End Property

    Public Sub CloseDatabase()
        mConnection.Close()
    End Sub

    ''' <summary>
    ''' Runs My.Settings.OracleSelectCmd with the container ID in its {0} and returns the LOCATION
    ''' found, or "" when there is none. The connection is opened first when it is not open.
    ''' </summary>
    Public Function GetLocation(ByVal ContainerID As String) As String
        If Not IsOpen Then OpenDatabase(mConnection.ConnectionString)
        Using Cmd As New OdbcCommand(String.Format(My.Settings.OracleSelectCmd, ContainerID), mConnection)
            Dim Location As Object = Cmd.ExecuteScalar()
            If Location Is Nothing OrElse IsDBNull(Location) Then Return ""
            Return Location.ToString()
        End Using
    End Function

End Class
