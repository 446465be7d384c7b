' Stand-in for the host's data helper: the one shared connection to the host's database (here
' PostgreSQL through Npgsql, its connection string taken from the setting SHOPAID_DB) and the call
' of a stored procedure, which the database script defines as a function.
Namespace Fennoren.Web.Help

    Public Class Helper

        Private Shared Connection As DbConnection

        Public Shared Function GetConnection() As DbConnection
            If Connection Is Nothing Then Connection = New Npgsql.NpgsqlConnection(Environment.GetEnvironmentVariable("SHOPAID_DB"))
            Return Connection
        End Function

        ''' <summary>Runs the procedure with its one parameter on the shared connection and returns its text.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal name As String, ByVal value As Object) As String
            Return Procedure(GetConnection(), name, value).ExecuteScalar()
        End Function

        ''' <summary>A command that calls the procedure with the given values as its parameters.</summary>
        Friend Shared Function Procedure(ByVal con As DbConnection, ByVal name As String, ByVal ParamArray values() As Object) As DbCommand
            Dim cmd = con.CreateCommand()
            For i = 0 To values.Length - 1
                Dim p = cmd.CreateParameter()
                p.ParameterName = "p" & i
                p.Value = values(i)
                cmd.Parameters.Add(p)
            Next
            cmd.CommandText = "SELECT * FROM " & name & "(" & String.Join(",", values.Select(Function(v, i) "@p" & i)) & ")"
            Return cmd
        End Function

    End Class

End Namespace
