Imports System.Diagnostics
Imports Npgsql
Imports Xunit

''' <summary>
''' Loads example/sample.sql and the tests' own bills (bills.sql) into the database that
''' example/site/Web.config names, then prints bills through the example host program, as the
''' host application does, each once.
''' </summary>
Public Class PrintedBills
    Private ReadOnly Root As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Printed As New Dictionary(Of String, (ExitCode As Integer, Text As String))

    Public Sub New()
        Do Until File.Exists(Path.Combine(Root, "FennorenBillTransaction.sln"))
            Root = Path.GetDirectoryName(Root.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Dim Config As XDocument = XDocument.Load(Path.Combine(Root, "example", "site", "Web.config"))
        Using Con As New NpgsqlConnection(Config...<add>.@connectionString)
            Con.Open()
            Dim Script As String = File.ReadAllText(Path.Combine(Root, "example", "sample.sql")) & File.ReadAllText(Path.Combine(Root, "tests", "bills.sql"))
            Using Cmd As New NpgsqlCommand(Script, Con)
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Runs the host program on a bill ("store series number") of 2026-12-16; its output has LF line ends.</summary>
    Public Function Run(ByVal Bill As String) As (ExitCode As Integer, Text As String)
        If Not Printed.ContainsKey(Bill) Then
            Dim Start As New ProcessStartInfo("mono", Path.Combine(Root, "example", "site", "bin", "BillPrintHost.exe") & " " & Bill & " 2026-12-16") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
            Using Host As Process = Process.Start(Start)
                Dim Text As String = Host.StandardOutput.ReadToEnd() & Host.StandardError.ReadToEnd()
                Host.WaitForExit()
                Printed(Bill) = (Host.ExitCode, Text.Replace(vbCr, ""))
            End Using
        End If
        Return Printed(Bill)
    End Function

    ''' <summary>The printed bill, which must have printed.</summary>
    Public Function Print(ByVal Bill As String) As String
        Dim Result = Run(Bill)
        Assert.True(Result.ExitCode = 0, Result.Text)
        Return Result.Text
    End Function
End Class
