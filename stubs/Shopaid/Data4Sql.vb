' Stand-in for the host's data classes: the client name from setup, and the option rows that a
' filter selects.
Namespace Fennoren.Shopaid

    Public Class Option4StoreNotFoundException
        Inherits ApplicationException
    End Class

End Namespace

Namespace Fennoren.Shopaid.Data4Sql

    Public Class Setup
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Return SelectRow("SELECT ClientName FROM Setup", con)(0)
        End Function
    End Class

    Public Class OptionParameter
        Public ReadOnly IsStoreSpecific As Boolean
        Public ReadOnly ParameterID As Integer
        Public ReadOnly ParameterValue As String

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim row = SelectRow("SELECT IsStoreSpecific, ParameterID, ParameterValue FROM OptionParameter WHERE " & filter, con)
            IsStoreSpecific = row(0) : ParameterID = row(1) : ParameterValue = row(2)
        End Sub
    End Class

    Public Class Option4Store
        Public ReadOnly StoreSpecificValue As String

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim row = SelectRow("SELECT StoreSpecificValue FROM Option4Store WHERE " & filter, con)
            If row Is Nothing Then Throw New Option4StoreNotFoundException
            StoreSpecificValue = row(0)
        End Sub
    End Class

    Friend Module Rows
        ''' <summary>The values of the first row that the query selects, or Nothing when there is none.</summary>
        Friend Function SelectRow(ByVal sql As String, ByVal con As DbConnection) As Object()
            Using cmd = con.CreateCommand()
                cmd.CommandText = sql
                Using reader = cmd.ExecuteReader()
                    If Not reader.Read() Then Return Nothing
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    Return values
                End Using
            End Using
        End Function
    End Module

End Namespace
