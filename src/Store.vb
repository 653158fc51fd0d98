Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' The store that the filter (SQL on the Store table, such as "StoreCode=1") selects.
    ''' </summary>
    Public Class Store

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Using cmd As DbCommand = Fennoren.Web.Help.Helper.NewCommand(con, Nothing, "SELECT Precision FROM Store WHERE " & filter)
                Precision = CInt(cmd.ExecuteScalar())
            End Using
        End Sub

        ''' <summary>Decimals that the store prints amounts with.</summary>
        Public ReadOnly Property Precision As Integer

    End Class

    Public Class Setup

        ''' <summary>The client's name, from setup.</summary>
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Using cmd As DbCommand = Fennoren.Web.Help.Helper.NewCommand(con, Nothing, "SELECT ClientName FROM Setup")
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function

    End Class

End Namespace
