' Stand-in for the host's internal sales bill helper: it runs the header and detail procedures of
' the host's database for the bill that the parameters select.
Namespace Fennoren.Web.Util4ISPrint

    Public Class ISBillHelper

        ''' <summary>The bill header as XML text: &lt;BillInfo&gt;&lt;BillHeader .../&gt;&lt;/BillInfo&gt;.</summary>
        Public Shared Function GetInternalSalesHeader4Print(ByVal con As DbConnection, ByVal parameters As Hashtable) As String
            Return BillProcedure(con, "ssp_GetInternalSalesHeader4Print", parameters).ExecuteScalar()
        End Function

        ''' <summary>
        ''' The bill's items as DataSet XML written with its schema, so that the amounts keep their
        ''' numeric type and a bill without items still yields one empty table.
        ''' </summary>
        Public Shared Function GetInternalSalesDetail4Print(ByVal con As DbConnection, ByVal parameters As Hashtable) As String
            Dim ds As New DataSet
            Using reader = BillProcedure(con, "ssp_GetInternalSalesDetail4Print", parameters).ExecuteReader()
                ds.Tables.Add().Load(reader)
            End Using
            Using writer As New StringWriter
                ds.WriteXml(writer, XmlWriteMode.WriteSchema)
                Return writer.ToString()
            End Using
        End Function

        ' Reads BDate, BSeries, BNumber and SCode, then clears the table: the caller adds the same
        ' keys again for its next call.
        Private Shared Function BillProcedure(ByVal con As DbConnection, ByVal name As String, ByVal parameters As Hashtable) As DbCommand
            Dim cmd = Help.Helper.Procedure(con, name, parameters("BDate"), parameters("BSeries"), parameters("BNumber"), parameters("SCode"))
            parameters.Clear()
            Return cmd
        End Function

    End Class

End Namespace
