Namespace Global.Fennoren.Web.Util4InvoicePrint

    ''' <summary>
    ''' Reads one goods receipt or purchase return, posted or temporary, as the XML that the slip
    ''' prints. The transaction is the one that the keys gDate, gSeries, gNumber and SCode name.
    ''' </summary>
    Public Class InvoicePrintHelper

        Private Const HeaderSql As String =
            "SELECT SupplierCode AS ""SupplierCode"", TransID AS ""TransID"", NetAmount AS ""NetAmount"", " &
            "InvoiceAmount AS ""InvoiceAmount"", OtherDebits AS ""OtherDebits"", OtherCredits AS ""OtherCredits"", " &
            "UserName AS ""UserName"", GrossAmount AS ""GrossAmount"", NetTax AS ""NetTax"", " &
            "COALESCE(to_char(GRNTime, 'HH24:MI'), '') AS ""GRNTime"", to_char(GRNDate, 'DD/MM/YYYY') AS ""GRNDate"", " &
            "InvoiceNumber AS ""InvoiceNumber"", COALESCE(to_char(InvoiceDate, 'DD/MM/YYYY'), '') AS ""InvoiceDate"", " &
            "POSeries AS ""POSeries"", PONumber AS ""PONumber"", COALESCE(to_char(PODate, 'DD/MM/YYYY'), '') AS ""PODate"", " &
            "COALESCE(to_char(DueDate, 'DD/MM/YYYY'), '') AS ""DueDate"", TotalItems AS ""TotalItems"", Remarks AS ""Remarks"" " &
            "FROM {0} WHERE StoreCode=@SCode AND GRNDate=@gDate AND GRNSeries=@gSeries AND GRNNumber=@gNumber"

        Private Const DetailSql As String =
            "SELECT SNo AS ""SNo"", ProductName AS ""ProductName"", SizeName AS ""SizeName"", " &
            "StockReceived AS ""StockReceived"", StockReceivedNew AS ""StockReceivedNew"", StockReceived4PR AS ""StockReceived4PR"", " &
            "MRP AS ""MRP"", BaseMRP AS ""BaseMRP"", PPrice AS ""PPrice"", PTax AS ""PTax"", BaseValue AS ""BaseValue"", " &
            "TotalTax AS ""TotalTax"", TotalAmount AS ""TotalAmount"" " &
            "FROM {0} WHERE StoreCode=@SCode AND GRNDate=@gDate AND GRNSeries=@gSeries AND GRNNumber=@gNumber " &
            "ORDER BY SNo LIMIT NULLIF(@maxLines, 0)"

        ''' <summary>
        ''' The posted transaction's header as an InvoiceCopy row, or a message where there is none or
        ''' on error.
        ''' </summary>
        Public Shared Function GetInvoiceCopyHeader4Print(ByVal con As DbConnection, ByVal ht As Hashtable) As String
            Return ReadCopy(con, ht, String.Format(HeaderSql, "GRNHeader"), "InvoiceCopy", 0)
        End Function

        ''' <summary>
        ''' The posted transaction's lines as InvoiceDetails rows, at most maxLines of them (0: all),
        ''' or a message where there are none or on error.
        ''' </summary>
        Public Shared Function GetInvoiceCopyDetail4Print(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal maxLines As Integer) As String
            Return ReadCopy(con, ht, String.Format(DetailSql, "GRNDetail"), "InvoiceDetails", maxLines)
        End Function

        ''' <summary>The temporary GRN's header, as GetInvoiceCopyHeader4Print gives the posted one.</summary>
        Public Shared Function GetTempInvoiceCopyHeader4Print(ByVal con As DbConnection, ByVal ht As Hashtable) As String
            Return ReadCopy(con, ht, String.Format(HeaderSql, "TempGRNHeader"), "InvoiceCopy", 0)
        End Function

        ''' <summary>The temporary GRN's lines, as GetInvoiceCopyDetail4Print gives the posted ones.</summary>
        Public Shared Function GetTempInvoiceCopyDetail4Print(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal maxLines As Integer) As String
            Return ReadCopy(con, ht, String.Format(DetailSql, "TempGRNDetail"), "InvoiceDetails", maxLines)
        End Function

        Private Shared Function ReadCopy(ByVal con As DbConnection, ByVal ht As Hashtable, ByVal sql As String, ByVal rowName As String, ByVal maxLines As Integer) As String
            Try
                Using cmd As New NpgsqlCommand(sql, DirectCast(con, NpgsqlConnection))
                    cmd.Parameters.AddWithValue("SCode", ht("SCode"))
                    cmd.Parameters.AddWithValue("gDate", ht("gDate"))
                    cmd.Parameters.AddWithValue("gSeries", ht("gSeries"))
                    cmd.Parameters.AddWithValue("gNumber", ht("gNumber"))
                    cmd.Parameters.AddWithValue("maxLines", maxLines)
                    Dim copy As New DataSet()
                    Using reader As DbDataReader = cmd.ExecuteReader()
                        copy.Load(reader, LoadOption.OverwriteChanges, rowName)
                    End Using
                    If copy.Tables(0).Rows.Count = 0 Then
                        Return ht("gSeries") & ht("gNumber") & " of store " & ht("SCode") & " has no " & rowName & " row"
                    End If
                    ' With its schema, so the numbers read back as numbers in any culture.
                    Dim xml As New IO.StringWriter()
                    copy.WriteXml(xml, XmlWriteMode.WriteSchema)
                    Return xml.ToString()
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Class

End Namespace
