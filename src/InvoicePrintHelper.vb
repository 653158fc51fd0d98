Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4InvoicePrint

    ''' <summary>
    ''' Reads a GRN's header and detail as XML, for the Hashtable's gDate (yyyy-MM-dd), gSeries,
    ''' gNumber and SCode. Each returns the procedure's XML, or the error's text when the call
    ''' fails.
    ''' </summary>
    Public Class InvoicePrintHelper

        Public Shared Function GetInvoiceCopyHeader4Print(ByVal con As DbConnection, ByVal parameters As Hashtable) As String
            Return GetXml(con, "ssp_InvoiceCopyHeaderXML", parameters, Nothing)
        End Function

        Public Shared Function GetTempInvoiceCopyHeader4Print(ByVal con As DbConnection, ByVal parameters As Hashtable) As String
            Return GetXml(con, "ssp_InvoiceCopyTempHeaderXML", parameters, Nothing)
        End Function

        ''' <param name="commandTimeout">Seconds to wait for the detail; 0 waits as long as it takes.</param>
        Public Shared Function GetInvoiceCopyDetail4Print(ByVal con As DbConnection, ByVal parameters As Hashtable, ByVal commandTimeout As Integer) As String
            Return GetXml(con, "ssp_InvoiceCopyDetailXML", parameters, commandTimeout)
        End Function

        ''' <param name="commandTimeout">Seconds to wait for the detail; 0 waits as long as it takes.</param>
        Public Shared Function GetTempInvoiceCopyDetail4Print(ByVal con As DbConnection, ByVal parameters As Hashtable, ByVal commandTimeout As Integer) As String
            Return GetXml(con, "ssp_InvoiceCopyTempDetailXML", parameters, commandTimeout)
        End Function

        Private Shared Function GetXml(ByVal con As DbConnection, ByVal procedureName As String, ByVal parameters As Hashtable, ByVal commandTimeout As Object) As String
            Try
                Using cmd As DbCommand = Helper.NewProcedureCommand(con, Nothing, procedureName, parameters)
                    If commandTimeout IsNot Nothing Then cmd.CommandTimeout = CInt(commandTimeout)
                    Return Convert.ToString(cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Class

End Namespace
