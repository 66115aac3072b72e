''' <summary>
''' Does the back-office web site's part for the slip prints: prints one slip and writes the
''' report to the console.
''' Usage: PrintSlip storeCode terminalNumber date series number type [isTempGRN]
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length < 6 Then
            Console.Error.WriteLine("Usage: PrintSlip storeCode terminalNumber date series number type [isTempGRN]")
            Return 2
        End If
        Try
            ' The site folder is the one that holds this program's bin folder.
            Dim site As String = Path.GetDirectoryName(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar))
            Console.Write(SlipHost.Create(site).Print(args))
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

End Module

''' <summary>
''' Lives in the ASP.NET application domain of the site and keeps one print, which it runs inside
''' a current request, as the site does.
''' </summary>
Public Class SlipHost
    Inherits MarshalByRefObject

    Private ReadOnly slipPrint As IInvoicePrint = New Rendatro()

    ''' <summary>Hosts ASP.NET in-process on the site folder and gives the host made there.</summary>
    Public Shared Function Create(ByVal siteFolder As String) As SlipHost
        Return ApplicationHost.CreateApplicationHost(GetType(SlipHost), "/", siteFolder)
    End Function

    ''' <summary>Sets the transaction from the arguments, creates the print and describes the report.</summary>
    Public Function Print(ByVal args() As String) As String
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("PrintSlip", "", TextWriter.Null))
        Try
            slipPrint.StoreCode = CInt(args(0))
            slipPrint.TerminalNumber = CInt(args(1))
            slipPrint.TransactionDate = Date.Parse(args(2), Globalization.CultureInfo.InvariantCulture)
            slipPrint.TransactionSeries = args(3)
            slipPrint.TransactionNumber = CInt(args(4))
            slipPrint.Type = args(5)
            slipPrint.isTempGRN = args.Length > 6 AndAlso CBool(args(6))
            Return Describe(slipPrint.CreatePrint())
        Finally
            HttpContext.Current = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Each control's name and text, band by band, then a line per row of the data source with the
    ''' values that its bound cells show.
    ''' </summary>
    Private Shared Function Describe(ByVal report As XtraReport) As String
        Dim text As New StringWriter()
        Dim bound As New List(Of XRControl)
        For Each band As Band In report.Bands
            text.WriteLine("[" & band.Name & "]")
            DescribeControls(band.Controls, text, bound)
        Next
        text.WriteLine("[" & report.DataMember & "]")
        text.WriteLine(String.Join(" | ", bound.Select(Function(c) c.Name)))
        For Each row As DataRow In CType(report.DataSource, DataSet).Tables(report.DataMember).Rows
            text.WriteLine(String.Join(" | ", bound.Select(Function(c) row(c.DataBindings(0).DataMember.Split("."c)(1)).ToString())))
        Next
        Return text.ToString()
    End Function

    Private Shared Sub DescribeControls(ByVal controls As List(Of XRControl), ByVal text As TextWriter, ByVal bound As List(Of XRControl))
        For Each control As XRControl In controls
            Dim shown As String = control.Text
            If TypeOf control Is XRRichText Then
                shown = CType(control, XRRichText).SerializableRtfString
            End If
            text.WriteLine(control.Name & ": " & shown.Replace(vbCrLf, "\n").Replace(vbLf, "\n"))
            If control.DataBindings.Count > 0 Then
                bound.Add(control)
            End If
            DescribeControls(control.Controls, text, bound)
        Next
    End Sub

End Class
