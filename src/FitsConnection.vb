Option Compare Text
''' <summary>
''' A PostgreSQL connection through Npgsql.
''' </summary>
Public Class FitsConnection
    Implements IConnection

    Private mConn As Npgsql.NpgsqlConnection

    ''' <summary>
    ''' The statement that Execute runs when it is given none.
    ''' </summary>
    Public Property SQL As String = ""

    ''' <summary>
    ''' Opens the database; when it can't, IsOpen stays False.
    ''' </summary>
    Public Sub New(ByVal psConnectString As String)
        Try
            mConn = New Npgsql.NpgsqlConnection(psConnectString)
            mConn.Open()
        Catch
            mConn = Nothing
        End Try
    End Sub

    Public ReadOnly Property IsOpen As Boolean
        Get
            Return mConn IsNot Nothing AndAlso mConn.State = ConnectionState.Open
        End Get
    End Property

    ''' <summary>
    ''' Runs psSQL, or SQL when psSQL is empty, and returns its rows; a failed statement is logged
    ''' and gives no rows.
    ''' </summary>
    Public Function Execute(Optional ByVal psSQL As String = "", Optional ByRef piRecAffected As Integer = 0) As IRecordSetBase Implements IConnection.Execute
        If psSQL = "" Then psSQL = SQL
        Try
            Using xCmd As New Npgsql.NpgsqlCommand(psSQL, mConn), xReader As Npgsql.NpgsqlDataReader = xCmd.ExecuteReader()
                Execute = New FitsRS(xReader)
                piRecAffected = xReader.RecordsAffected
            End Using
        Catch
            ErrorProc("FitsConnection.Execute")
            Execute = New FitsRS(Nothing)
        End Try
    End Function

    ''' <summary>
    ''' The database's current date-time as an SQL expression.
    ''' </summary>
    Public Function GetDateString() As String
        Return "now()"
    End Function
End Class
