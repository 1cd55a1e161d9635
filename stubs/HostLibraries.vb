' Stand-in for the host web application's own libraries (Fennoren.Shopaid and Fennoren.Web), which
' no registry serves: the bill-printer interface, the helpers that reach the host's database, and
' the table classes. The database is PostgreSQL through Npgsql; db/ holds its schema. The
' connection string is the host's setting "Shopaid" (connectionStrings), and amounts take the
' host's setting "DecimalPlaces" (appSettings).
Imports System.Configuration
Imports System.Data.Common
Imports Npgsql
Imports Fennoren.Shopaid
Imports Fennoren.Web.Help

Namespace Fennoren.Shopaid.Interfaces

    ''' <summary>A bill printer: the host sets the bill's identity, then asks for the print.</summary>
    Public Interface IBillPrint
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Property FilePath() As String
        Property Mode() As String
        Function CreatePrint() As Object
    End Interface

End Namespace

Namespace Fennoren.Shopaid

    Public Class Factory
        ''' <summary>A parameter of the connection's provider.</summary>
        Public Shared Function CreateParameter(ByVal Con As DbConnection, ByVal Name As String, ByVal Value As Object) As DbParameter
            Using Cmd As DbCommand = Con.CreateCommand()
                Dim Parameter As DbParameter = Cmd.CreateParameter()
                Parameter.ParameterName = Name
                Parameter.Value = Value
                Return Parameter
            End Using
        End Function
    End Class

End Namespace

Namespace Fennoren.Web.Help

    Public Class Helper
        Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
        Private Shared ReadOnly Units() As Long = {10000000, 100000, 1000, 100}
        Private Shared ReadOnly UnitNames() As String = {"Crore", "Lakh", "Thousand", "Hundred"}

        ''' <summary>A new, unopened connection to the host's database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        Public Shared Function GetDataAdapter() As DbDataAdapter
            Return New NpgsqlDataAdapter()
        End Function

        ''' <summary>Runs a procedure that takes one value; returns its XML text, or the error's message.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal Name As String, ByVal Value As Object) As String
            Using Con As DbConnection = GetConnection()
                Return GetResult(Con, Name, New Hashtable From {{"", Value}})
            End Using
        End Function

        ''' <summary>
        ''' Runs a procedure on the connection, with the table's keys as parameter names (an empty
        ''' key passes its value by position); returns the text that it gives, or the error's message.
        ''' </summary>
        Friend Shared Function GetResult(ByVal Con As DbConnection, ByVal Name As String, ByVal Params As Hashtable) As String
            Try
                If Con.State <> ConnectionState.Open Then Con.Open()
                Using Cmd As DbCommand = Con.CreateCommand()
                    Cmd.CommandText = Name
                    Cmd.CommandType = CommandType.StoredProcedure
                    For Each Param As DictionaryEntry In Params
                        Cmd.Parameters.Add(Factory.CreateParameter(Con, Param.Key, Param.Value))
                    Next
                    Return Convert.ToString(Cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>The format string for amounts in reports, such as "{0:0.00}".</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return "{0:" & GetPrecision4FormatFnc(ConfigurationManager.AppSettings("DecimalPlaces")) & "}"
        End Function

        ''' <summary>The format string for amounts in transactions: the host uses the same places as for reports.</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return GetPrecision4Reports()
        End Function

        ''' <summary>A Format pattern for the number of decimal places, such as "0.00" for 2.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal Places As Integer) As String
            Return If(Places > 0, "0." & New String("0"c, Places), "0")
        End Function

        ''' <summary>The amount in English words, such as "Rupees One Hundred Five and Paise Fifty Only".</summary>
        Public Shared Function AmountInWords(ByVal Amount As Decimal) As String
            Dim Rupees As Long = Math.Truncate(Amount)
            Dim Paise As Integer = Math.Round((Amount - Rupees) * 100)
            Dim Words As String = "Rupees " & If(Rupees = 0, "Zero", NumberInWords(Rupees))
            If Paise > 0 Then Words &= " and Paise " & NumberInWords(Paise)
            Return Words & " Only"
        End Function

        ''' <summary>A whole number in words, counted in crores, lakhs, thousands and hundreds.</summary>
        Private Shared Function NumberInWords(ByVal Number As Long) As String
            For i As Integer = 0 To Units.Length - 1
                If Number >= Units(i) Then
                    Return Trim(NumberInWords(Number \ Units(i)) & " " & UnitNames(i) & " " & NumberInWords(Number Mod Units(i)))
                End If
            Next
            If Number >= 20 Then Return Trim(Tens(Number \ 10) & " " & Ones(Number Mod 10))
            Return Ones(Number)
        End Function
    End Class

End Namespace

Namespace Fennoren.Web.Util4BillPrint

    ''' <summary>The bill's header and lines as XML; CopyNumber is the host's copy of the print, and every copy reads the same bill.</summary>
    Public Class BillPrintHelper
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal CopyNumber As Integer) As String
            Return Helper.GetResult(Con, "ssp_BillCopyHeader4Print", Params)
        End Function

        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal Params As Hashtable, ByVal CopyNumber As Integer) As String
            Return Helper.GetResult(Con, "ssp_BillCopyDetail4Print", Params)
        End Function
    End Class

End Namespace

Namespace Fennoren.Shopaid.Data4Sql

    ''' <summary>The first row of the table named as the class that matches a WHERE text.</summary>
    Public MustInherit Class Data4SqlRecord
        Protected ReadOnly Row As DataRow

        Protected Sub New(ByVal Where As String, ByVal Con As DbConnection)
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = "SELECT * FROM " & Me.GetType().Name & " WHERE " & Where & " LIMIT 1"
                Dim Found As New DataTable
                Using Reader As DbDataReader = Cmd.ExecuteReader()
                    Found.Load(Reader)
                End Using
                If Found.Rows.Count = 0 Then Throw NotFound(Me.GetType().Name & " not found where " & Where)
                Row = Found.Rows(0)
            End Using
        End Sub

        Protected Overridable Function NotFound(ByVal Message As String) As Exception
            Return New ApplicationException(Message)
        End Function
    End Class

    Public Class DCHeaderOtherInfo
        Inherits Data4SqlRecord

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            MyBase.New(Where, Con)
        End Sub

        Public ReadOnly Property DocByCode As Integer
            Get
                Return Row("DocByCode")
            End Get
        End Property

        Public ReadOnly Property Destination As Integer
            Get
                Return Row("Destination")
            End Get
        End Property
    End Class

    Public Class DocBy
        Inherits Data4SqlRecord

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            MyBase.New(Where, Con)
        End Sub

        Public ReadOnly Property DocByName As String
            Get
                Return Row("DocByName")
            End Get
        End Property

        Protected Overrides Function NotFound(ByVal Message As String) As Exception
            Return New DocByNotFoundException(Message)
        End Function
    End Class

    Public Class Area
        Inherits Data4SqlRecord

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            MyBase.New(Where, Con)
        End Sub

        Public ReadOnly Property AreaName As String
            Get
                Return Row("AreaName")
            End Get
        End Property

        Protected Overrides Function NotFound(ByVal Message As String) As Exception
            Return New AreaNotFoundException(Message)
        End Function
    End Class

    Public Class OptionGroup
        Inherits Data4SqlRecord

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            MyBase.New(Where, Con)
        End Sub
    End Class

    Public Class OptionParameter
        Inherits Data4SqlRecord

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            MyBase.New(Where, Con)
        End Sub
    End Class

    Public Class NumberSeries
        Inherits Data4SqlRecord

        Public Sub New(ByVal Where As String, ByVal Con As DbConnection)
            MyBase.New(Where, Con)
        End Sub
    End Class

    Public Class DocByNotFoundException
        Inherits ApplicationException

        Public Sub New(ByVal Message As String)
            MyBase.New(Message)
        End Sub
    End Class

    Public Class AreaNotFoundException
        Inherits ApplicationException

        Public Sub New(ByVal Message As String)
            MyBase.New(Message)
        End Sub
    End Class

End Namespace
