Imports System.Configuration
Imports System.Globalization
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>
    ''' Database and formatting helpers that the print modules share.
    ''' </summary>
    Public Class Helper

        ''' <summary>
        ''' A new connection, not yet open, to the database that the "Fennoren" connection string
        ''' of the loading program's config file names.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Fennoren").ConnectionString)
        End Function

        ''' <summary>
        ''' The Format string for a number of decimals: "0.00" for 2, "0" for 0.
        ''' </summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            If precision <= 0 Then Return "0"
            Return "0." & New String("0"c, precision)
        End Function

        ''' <summary>
        ''' The store's value for an option key, or Nothing when the store does not set it.
        ''' </summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal paramKey As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal transaction As DbTransaction) As String
            Using cmd As DbCommand = NewCommand(con, transaction, "SELECT OptionValue FROM StoreOption WHERE StoreCode = @StoreCode AND ParamKey = @ParamKey")
                AddParameter(cmd, "StoreCode", storeCode)
                AddParameter(cmd, "ParamKey", paramKey)
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' Calls the procedure on a connection of its own and returns its text, or the error's
        ''' text when the call fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal parameter As String) As String
            Try
                Using con As DbConnection = GetConnection()
                    con.Open()
                    Using cmd As DbCommand = NewCommand(con, Nothing, "SELECT " & procedureName & "(@Parameter)")
                        AddParameter(cmd, "Parameter", parameter)
                        Return Convert.ToString(cmd.ExecuteScalar())
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Calls the procedure with the Hashtable's entries as its named arguments and adds to the
        ''' DataSet a table for each cursor that it returns, named as the cursor unless tableNames
        ''' names it, with text columns.
        ''' </summary>
        Public Shared Sub GetTaxBreakUpResult(ByVal con As DbConnection, ByVal parameters As Hashtable, ByVal procedureName As String, ByVal keepConnectionOpen As Boolean, ByVal transaction As DbTransaction, ByVal result As DataSet, ByVal tableNames() As String, ByVal commandTimeout As Object)
            ' The cursors live only as long as the transaction that opens them.
            Dim ownTransaction As DbTransaction = If(transaction Is Nothing, con.BeginTransaction(), Nothing)
            Dim activeTransaction As DbTransaction = If(transaction, ownTransaction)
            Try
                Dim cursorNames As New List(Of String)
                Using cmd As DbCommand = NewProcedureCommand(con, activeTransaction, procedureName, parameters)
                    If commandTimeout IsNot Nothing Then cmd.CommandTimeout = CInt(commandTimeout)
                    Using reader As DbDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            cursorNames.Add(reader.GetString(0))
                        End While
                    End Using
                End Using
                For i As Integer = 0 To cursorNames.Count - 1
                    Dim table As New DataTable(If(tableNames Is Nothing, cursorNames(i), tableNames(i)))
                    Using cmd As DbCommand = NewCommand(con, activeTransaction, "FETCH ALL FROM """ & cursorNames(i).Replace("""", """""") & """")
                        Using reader As DbDataReader = cmd.ExecuteReader()
                            For field As Integer = 0 To reader.FieldCount - 1
                                table.Columns.Add(reader.GetName(field), GetType(String))
                            Next
                            While reader.Read()
                                table.Rows.Add(Enumerable.Range(0, reader.FieldCount).Select(Function(field) Convert.ToString(reader.GetValue(field), CultureInfo.InvariantCulture)).ToArray())
                            End While
                        End Using
                    End Using
                    result.Tables.Add(table)
                Next
                If ownTransaction IsNot Nothing Then ownTransaction.Commit()
            Finally
                If ownTransaction IsNot Nothing Then ownTransaction.Dispose()
                If Not keepConnectionOpen Then con.Close()
            End Try
        End Sub

        ''' <summary>
        ''' An amount in words, in rupees and paise, such as "Rupees One Hundred Five and Fifty
        ''' Paise Only" for 105.50.
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As String) As String
            Dim value As Decimal = Math.Round(Math.Abs(CDec(amount)), 2)
            Dim rupees As Long = CLng(Math.Truncate(value))
            Dim paise As Integer = CInt((value - rupees) * 100)
            Dim words As String = "Rupees " & NumberInWords(rupees)
            If paise > 0 Then words &= " and " & NumberInWords(paise) & " Paise"
            Return words & " Only"
        End Function

        Private Shared ReadOnly Ones() As String = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        Private Shared ReadOnly Units() As Long = {10000000, 100000, 1000, 100}
        Private Shared ReadOnly UnitNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

        ' Counts in the Indian system: crore, lakh, thousand and hundred.
        Private Shared Function NumberInWords(ByVal number As Long) As String
            For i As Integer = 0 To Units.Length - 1
                If number >= Units(i) Then
                    Return NumberInWords(number \ Units(i)) & " " & UnitNames(i) & If(number Mod Units(i) > 0, " " & NumberInWords(number Mod Units(i)), "")
                End If
            Next
            If number < 20 Then Return Ones(CInt(number))
            Return Tens(CInt(number \ 10)) & If(number Mod 10 > 0, " " & Ones(CInt(number Mod 10)), "")
        End Function

        ''' <summary>
        ''' A command that calls the procedure with the Hashtable's entries as named arguments.
        ''' </summary>
        Friend Shared Function NewProcedureCommand(ByVal con As DbConnection, ByVal transaction As DbTransaction, ByVal procedureName As String, ByVal parameters As Hashtable) As DbCommand
            Dim arguments As New List(Of String)
            For Each key As String In parameters.Keys
                arguments.Add(key & " => @" & key)
            Next
            Dim cmd As DbCommand = NewCommand(con, transaction, "SELECT " & procedureName & "(" & String.Join(", ", arguments) & ")")
            For Each entry As DictionaryEntry In parameters
                AddParameter(cmd, CStr(entry.Key), entry.Value)
            Next
            Return cmd
        End Function

        Friend Shared Function NewCommand(ByVal con As DbConnection, ByVal transaction As DbTransaction, ByVal sql As String) As DbCommand
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.Transaction = transaction
            cmd.CommandText = sql
            Return cmd
        End Function

        Private Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
            Dim parameter As New NpgsqlParameter(name, If(value, DBNull.Value))
            ' Text goes untyped, so that the server reads it as the type that the procedure or the
            ' column declares, as it would a literal.
            If TypeOf value Is String Then parameter.NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Unknown
            cmd.Parameters.Add(parameter)
        End Sub

    End Class

End Namespace
