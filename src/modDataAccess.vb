Option Explicit On
Imports System.Data.SqlServerCe
Module modDataAccess


    ''' <summary>
    ''' Runs the SQL text exactly as given, with no parameters. Errors are logged under
    ''' ProcedureName and never rethrown, and the connection is closed either way.
    ''' </summary>
    Public Sub RunSQL(ByVal SQL As String, ByVal ProcedureName As String)
        Dim cn As New SqlCeConnection
        Try
            Dim cmd As New SqlCeCommand

            cn = New SqlCeConnection(strPublicConnectionString)
            cn.Open()

            cmd = New SqlCeCommand(SQL, cn)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            LogError(ProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

End Module
