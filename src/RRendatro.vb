' Extends the RRendatro partial class, a DevExpress XtraReport, with a handler attached to the
' report's cellAmount cell.
Imports System.Data.SqlClient
Imports Fennoren.Web.InvoicePrint
Imports DevExpress.XtraReports.UI
Imports Fennoren.Web.Util
Imports System.Web
Imports DevExpress.Utils
Imports Fennoren.Client.Utility
Partial Public Class RRendatro
    Inherits DevExpress.XtraReports.UI.XtraReport
#Region " Designer generated code "

    ''' <summary>
    ''' The Handles clause binds this handler, so it runs each time the report creates the HTML item
    ''' for cellAmount.
    ''' </summary>
    Private Sub cellAmount_HtmlItemCreated(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.HtmlEventArgs) Handles cellAmount.HtmlItemCreated
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

End Class
