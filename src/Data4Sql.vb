Namespace Global.Fennoren.Shopaid.Data4Sql

    Friend Module TableRow

        ''' <summary>
        ''' The one row of the table that the filter, a WHERE clause the caller writes, selects.
        ''' Throws where it selects none.
        ''' </summary>
        Friend Function Load(ByVal table As String, ByVal filter As String, ByVal con As DbConnection) As DataRow
            Using cmd As New NpgsqlCommand("SELECT * FROM " & table & " WHERE " & filter, DirectCast(con, NpgsqlConnection))
                Dim rows As New DataTable()
                Using reader As DbDataReader = cmd.ExecuteReader()
                    rows.Load(reader)
                End Using
                If rows.Rows.Count = 0 Then
                    Throw New DataException("No row where " & filter & " in " & table)
                End If
                Return rows.Rows(0)
            End Using
        End Function

    End Module

    ''' <summary>The store that the filter selects.</summary>
    Public Class Store
        Public ReadOnly Property Precision As Integer

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Precision = TableRow.Load("Stores", filter, con)("Precision")
        End Sub
    End Class

    ''' <summary>The purchase-return request that the filter selects.</summary>
    Public Class PRRequestHeader
        Public ReadOnly Property PRPlanCode As Integer
        Public ReadOnly Property ReturnSeries As String
        Public ReadOnly Property ReturnNumber As Integer
        Public ReadOnly Property RequestDate As DateTime

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim row As DataRow = TableRow.Load("PRRequestHeader", filter, con)
            PRPlanCode = row("PRPlanCode")
            ReturnSeries = row("ReturnSeries")
            ReturnNumber = row("ReturnNumber")
            RequestDate = row("RequestDate")
        End Sub
    End Class

    ''' <summary>The return plan that the filter selects.</summary>
    Public Class PRPlanMaster
        Public ReadOnly Property PRPlanName As String

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            PRPlanName = TableRow.Load("PRPlanMaster", filter, con)("PRPlanName")
        End Sub
    End Class

End Namespace
