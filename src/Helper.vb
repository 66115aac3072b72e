Namespace Global.Fennoren.Shopaid.Help4Sql

    ''' <summary>
    ''' The site's database helpers: the connection, store options, stored procedures and number
    ''' formats.
    ''' </summary>
    Public Class Helper

        ''' <summary>
        ''' A new connection on the connection string named ShopAid in the running program's
        ''' configuration. The caller opens and closes it.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("ShopAid").ConnectionString)
        End Function

        ''' <summary>The Format pattern for that many decimals: "0" for 0, "0.00" for 2.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            If precision <= 0 Then
                Return "0"
            End If
            Return "0." & New String("0"c, precision)
        End Function

        ''' <summary>
        ''' Calls the stored procedure with the one value on a connection of its own and returns
        ''' its text. On failure it returns the error's message, which the callers rethrow.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Try
                Using con As NpgsqlConnection = DirectCast(GetConnection(), NpgsqlConnection)
                    con.Open()
                    Using cmd As New NpgsqlCommand("SELECT " & procedureName & "(@value)", con)
                        cmd.Parameters.AddWithValue("value", value)
                        Return Convert.ToString(cmd.ExecuteScalar())
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>The store's value for the option key, "" where none is set.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal paramKey As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal tran As DbTransaction) As String
            Using cmd As New NpgsqlCommand("SELECT ParamValue FROM StoreOptions WHERE StoreCode=@storeCode AND ParamKey=@paramKey", DirectCast(con, NpgsqlConnection), DirectCast(tran, NpgsqlTransaction))
                cmd.Parameters.AddWithValue("storeCode", storeCode)
                cmd.Parameters.AddWithValue("paramKey", paramKey)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function

    End Class

End Namespace
