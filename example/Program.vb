' The host's part, and no more: it does what the host web application does to print one bill.
' It makes the ASP.NET application for the virtual folder /shopaid rooted at site/ (this program
' lies in site/bin), sets up one request there, has the Affinity printer print the bill and writes
' the report as text.
' Usage: BillPrintHost.exe <store code> <series> <number> <date as yyyy-MM-dd>
Imports System.Globalization
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.Bill.Transaction

Module Program
    Function Main(ByVal Args() As String) As Integer
        Try
            Dim Site As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ".."))
            Dim Printer As BillPrinter = ApplicationHost.CreateApplicationHost(GetType(BillPrinter), "/shopaid", Site)
            Printer.Print(Args(0), Args(1), Args(2), Args(3))
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try
    End Function
End Module

''' <summary>Runs inside the ASP.NET application.</summary>
Public Class BillPrinter
    Inherits MarshalByRefObject

    Public Sub Print(ByVal StoreCode As String, ByVal Series As String, ByVal Number As String, ByVal BillDate As String)
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("", "", Console.Out))
        Dim Bill As New Affinity()
        Bill.StoreCode = StoreCode
        Bill.TransactionSeries = Series
        Bill.TransactionNumber = Number
        Bill.TransactionDate = Date.ParseExact(BillDate, "yyyy-MM-dd", CultureInfo.InvariantCulture)
        CType(Bill.CreatePrint(), XtraReport).ExportToText(Console.OpenStandardOutput())
    End Sub
End Class
