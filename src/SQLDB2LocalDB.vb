' Runs SQL text against a SQL Server LocalDB database and keeps the result rows in a public
' DataTable. Callers queue parameters with AddParam and then call ExecQuery, which binds and
' clears them and opens and closes the connection itself; afterwards HasException reads the stored
' error text.
Imports System.Data.SqlClient

Public Class SQLDB2LocalDB

    Private Path As String = System.Environment.CurrentDirectory
    ''' <summary>
    ''' Field initializers read the working directory once per instance, and the string constructor
    ''' replaces this connection.
    ''' </summary>
    Private DBCon As New SqlConnection("Data Source=(LocalDB)\v11.0; AttachDbFilename=" & Path & "\data\SectionsDB.mdf;Integrated Security=True; Connect Timeout=30")
    Private DBCmd As SqlCommand

    Public DBDA As SqlDataAdapter
    Public DBDT As DataTable
    Public Params As New List(Of SqlParameter)
    Public RecordCount As Integer

    Public Exception As String

    Public Sub New()
    End Sub

    Public Sub New(ByVal ConnectionString As String)
        DBCon = New SqlConnection(ConnectionString)
    End Sub

    Public Sub ExecQuery(ByVal Query As String)

        RecordCount = 0
        Exception = ""

        Try
            DBCon.Open()

            DBCmd = New SqlCommand(Query, DBCon)
            Params.ForEach(Sub(p) DBCmd.Parameters.Add(p))
            ' Parameters serve one query; if Open throws, they stay queued for the next call.
            Params.Clear()

            DBDT = New DataTable
            DBDA = New SqlDataAdapter(DBCmd)
            ' Fill returns the rows added, so after a failure RecordCount stays 0.
            RecordCount = DBDA.Fill(DBDT)

        Catch ex As Exception
            Exception = "ExecQuery Error: " & vbCrLf & ex.Message
        Finally
            If DBCon.State = ConnectionState.Open Then
                DBCon.Close()
            End If
        End Try

    End Sub

    Public Sub AddParam(ByVal Name As String, ByVal Value As Object)
        Dim p As New SqlParameter(Name, Value)
        Params.Add(p)
    End Sub

    Public Function HasException(Optional ByVal Report As Boolean = False) As Boolean
        If String.IsNullOrEmpty(Exception) Then
            Return False
        Else
            If Report Then MsgBox(Exception, MsgBoxStyle.Critical, "Exception:")
            Return True
        End If
    End Function

End Class
