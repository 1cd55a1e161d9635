' Builds a DevExpress invoice report (AffinityBill4WS) for one bill, identified by the store code,
' transaction date, series and number set through the properties before CreatePrint is called.
' CreatePrint opens a connection and fetches the bill header and product XML through
' BillPrintHelper, and the store and customer XML through stored procedures. It then numbers the
' product rows, sums the totals, fills the report's labels and binds the product rows. Last, it
' loads a tax breakup into TableDes and returns the report. The ErrorCheck field records progress
' so that any failure is rethrown with its last checkpoint, and the connection is always closed in
' the Finally block.
Imports Microsoft.VisualBasic
Imports System.Data.Common
Imports System.IO
Imports System.Xml
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4BillPrint

Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing

''' <summary>
''' Implements IBillPrint; each property is a plain backing field, and CreatePrint reads the store,
''' date, series and number fields to locate the bill.
''' </summary>
Public Class Affinity
    Implements Fennoren.Shopaid.Interfaces.IBillPrint

#Region " Properties Declaration & Implementation "

    ''' <summary>
    ''' Goes into ParamTable as SCode, picks the store-details lookup (skipped when zero), and
    ''' builds the despatch-info filter, the footer file name and the tax-breakup parameter.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Passed as BDate, printed as dd/MM/yyyy on the report and written as yyyy-MM-dd inside the
    ''' despatch-info filter text.
    ''' </summary>
    Private Print_TransactionDate As Date
    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Appended directly after the series to make the printed invoice number, so series "A" with
    ''' number 125 prints as "A125".
    ''' </summary>
    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Wherever the series is embedded in quoted filter text, its single quotes are doubled first,
    ''' so a series like O'B becomes O''B.
    ''' </summary>
    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Private Print_Type As String
    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

    Private Print_FilePath As String
    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Private Print_Mode As String
    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' One connection shared by every lookup in CreatePrint; it is opened at the start and closed
    ''' in the Finally block.
    ''' </summary>
    Private Con As DbConnection
    ''' <summary>
    ''' Format string derived from the store's Precision attribute; it is applied to the tax amounts
    ''' of the table rows that CreatePrint appends.
    ''' </summary>
    Private PrecisionText As String
    ''' <summary>
    ''' Rebuilt on each call with the keys BDate, BSeries, BNumber and SCode, which the
    ''' BillPrintHelper header and detail calls read.
    ''' </summary>
    Private ParamTable As Hashtable
    Private DespatchInfo As Fennoren.Shopaid.Data4Sql.DCHeaderOtherInfo
    ''' <summary>
    ''' Progress marker; the outer Catch puts its last value into the rethrown message, so a failure
    ''' can be traced to the step that raised it.
    ''' </summary>
    Private ErrorCheck As String
    ''' <summary>
    ''' Returns the filled AffinityBill4WS report as Object. Any exception comes out as an
    ''' ApplicationException that carries the last ErrorCheck value.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IBillPrint.CreatePrint

        Try
            ' Set before the connection is fetched, so a failure in GetConnection or Open is
            ' reported as checkpoint 1.
            ErrorCheck = "1"
            Con = Helper.GetConnection()
            ' Opens the connection only when it is not already open; in that case the checkpoint
            ' moves to 2.
            If Not Con.State = ConnectionState.Open Then
                Con.Open()
                ErrorCheck = "2"
            End If
            Dim XRReportClass As AffinityBill4WS = New AffinityBill4WS()
            ErrorCheck = "3"
            ParamTable = New Hashtable
            ParamTable.Add("BDate", Print_TransactionDate)
            ParamTable.Add("BSeries", Print_TransactionSeries)
            ParamTable.Add("BNumber", Print_TransactionNumber)
            ParamTable.Add("SCode", StoreCode)

            Dim InvoiceNo As String
            Dim StoreDocNo As String
            Dim GrandTotal As Decimal = 0.0
            Dim Grandtax As Decimal = 0.0
            Dim Quantity As Decimal = 0.0
            Dim discamt As Double = 0.0
            Dim mrp As Double = 0.0
            Dim disp As Double = 0.0

            InvoiceNo = Print_TransactionSeries & Print_TransactionNumber

            ' Both the header and the detail come back as XML text. The Contains checks below
            ' treat any string without a <BillInfo> element as an error message from the
            ' procedure.
            Dim BillcopyHeader As String = BillPrintHelper.GetBillCopyHeader4Print(Con, ParamTable, 2)
            ErrorCheck = "4"
            Dim BillcopyDetail As String
            '*************************************************************************
            ErrorCheck = "5"
            BillcopyDetail = BillPrintHelper.GetBillCopyDetail4Print(Con, ParamTable, 2)
            Dim XELHead As XmlDocument
            '*************************************************************************
            If BillcopyHeader.Contains("<BillInfo>") Then
                XELHead = New XmlDocument
                XELHead.LoadXml(BillcopyHeader)
            Else
                Throw New ApplicationException(BillcopyHeader & " - ssp_BillCopyHeader4Print")
            End If
            Dim XELDetail As XmlDocument
            ErrorCheck = "7"
            If BillcopyDetail.Contains("<BillInfo>") Then
                XELDetail = New XmlDocument
                XELDetail.LoadXml(BillcopyDetail)
            Else
                Throw New ApplicationException(BillcopyDetail & " - ssp_BillCopyDetail4Print")
            End If
            ErrorCheck = "8"
            Dim XELStore As XmlDocument
            Dim xelStoreDet As XmlNode
            ' The store details are looked up only for a nonzero store code; like the bill calls,
            ' the reply is accepted only if it contains <StoreDetails>.
            If Not StoreCode = 0 Then
                Dim storedet As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", StoreCode)
                If storedet.Contains("<StoreDetails>") Then
                    XELStore = New XmlDocument()
                    XELStore.LoadXml(storedet)
                Else
                    'Something is wrong 
                    Throw New ApplicationException(storedet & " - ssp_GetStoreDetails4PrintOut")
                End If
            End If
            ErrorCheck = "12"
            ErrorCheck = "9"
            ' The "//" XPath searches the whole document, and SelectSingleNode keeps only the
            ' first Store element it finds.
            xelStoreDet = XELStore.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            ErrorCheck = "10"
            Dim CustomerCode As String
            Dim XELcustomer As XmlDocument
            Dim xelcdet As XmlNode
            ' The first BillHeader element supplies every header attribute used below: customer
            ' code, TransId, references, totals, dates and remarks.
            Dim XELBillHead As XmlNode = XELHead.DocumentElement.SelectSingleNode("//BillInfo/BillHeader")

            ErrorCheck = "11"

            ' The empty Then branch means a missing or blank CustomerCode skips the customer
            ' lookup and leaves xelcdet unset.
            If XELBillHead.Attributes("CustomerCode") Is Nothing OrElse Trim(XELBillHead.Attributes("CustomerCode").Value) = "" Then
            Else
                CustomerCode = XELBillHead.Attributes("CustomerCode").Value
                ' The customer lookup runs only for a non-empty, nonzero code, and its reply must
                ' contain <CustomerDetails>.
                If CustomerCode <> "" And CustomerCode <> 0 And Not CustomerCode Is Nothing Then
                    Dim custdet As String = Helper.GetResult4StoredProcedure("ssp_GetCustomerDetails4PrintOut", CustomerCode)
                    If custdet.Contains("<CustomerDetails>") Then
                        XELcustomer = New XmlDocument
                        XELcustomer.LoadXml(custdet)
                    Else
                        'Something is wrong 
                        Throw New ApplicationException(custdet & " - ssp_GetCustomerDetails4PrintOut")
                    End If
                    xelcdet = XELcustomer.DocumentElement.SelectSingleNode("//CustomerDetails/Customer")
                End If
            End If
            ErrorCheck = "12"
            ' The detail XML is read a second time into a DataSet, which creates one table per
            ' repeated element; that table is what the report binds to.
            Dim srproduct As New StringReader(BillcopyDetail)
            Dim ds As New DataSet("Products")
            ds.ReadXml(srproduct)
            ErrorCheck = "13"
            Dim sno As Integer
            Dim childsno As Integer
            ' Billed items keep their own SNo, and each following non-billed row gets a sub-number
            ' under the last billed item. For example, after billed item 3, the next two
            ' non-billed rows become "3.1" and "3.2", and the next billed item resets the
            ' sub-counter.
            For Each dr As DataRow In ds.Tables(0).Rows
                If dr("IsBilledItem") Then
                    sno = dr("SNo")
                    childsno = 0
                Else
                    childsno = childsno + 1
                    dr("SNo") = sno & "." & childsno
                End If
            Next
            ErrorCheck = "14"
            ' The totals are summed from the XML Product nodes rather than the DataSet, so every
            ' Product row, sub-rows included, adds to them.
            Dim nodelst As XmlNodeList = XELDetail.DocumentElement.SelectNodes("//BillInfo/Product")
            ErrorCheck = "15"
            ' Val reads only the leading numeric text, so "12.5abc" adds 12.5 and non-numeric text
            ' adds 0. A missing attribute raises an error, which is caught by the outer Catch.
            For Each NodeElement As Object In nodelst
                Grandtax += Val(NodeElement.Attributes("TaxAmount").value)
                GrandTotal += Val(NodeElement.Attributes("TransactionAmount").value)
                Quantity += Val(NodeElement.Attributes("Quantity").value)
                discamt += Val(NodeElement.Attributes("PDiscountAmt").value)
                mrp += Val(NodeElement.Attributes("MRP").value)
                disp += Val(NodeElement.Attributes("Discount").value)
            Next
            '---------------------------------------------------------------------------------------
            ErrorCheck = "16"
            ' "F2" gives two decimals, so 1234.5 shows as "1234.50". These label texts are parsed
            ' back into numbers further down to work out the total without tax.
            XRReportClass.cellGtax.Text = (String.Format("{0:F2}", Grandtax))
            XRReportClass.cellGtotal.Text = (String.Format("{0:F2}", GrandTotal))
            XRReportClass.cellGDisc.Text = (String.Format("{0:F2}", discamt))
            XRReportClass.CellGqty.Text = Quantity
            '-----------------------------------------------------------------
            ErrorCheck = "17"
            Dim formatgrp As New OptionGroup("OptionGroupDescription = '" & "Bill" & "'", Con)
            ErrorCheck = "18"
            Dim billformat As OptionParameter = New OptionParameter("ParameterKey = '" & "BillFormat" & "'", Con)
            '------------------------------------------------------------------------------------
            ErrorCheck = "19"
            Dim billseries As NumberSeries = New NumberSeries("SeriesName = '" & Replace(Print_TransactionSeries, "'", "''") & "'", Con)
            ErrorCheck = "20"
            ' A TransId of "2" switches the heading and the number and date captions to
            ' sales-return wording; any other value prints a tax invoice.
            If XELBillHead.Attributes("TransId").Value = "2" Then
                XRReportClass.lblTaxText.Text = "RETURN INVOICE"
                XRReportClass.XrTableCell5.Text = "Sales Return No"
                XRReportClass.XrTableCell7.Text = "Sales Return Date"
            Else
                XRReportClass.lblTaxText.Text = "TAX INVOICE"
                XRReportClass.XrTableCell5.Text = "Invoice No"
                XRReportClass.XrTableCell7.Text = "Date"
            End If
            ' The brand name is preferred, and a missing or blank brand falls back to StoreName;
            ' the same rule fills CellStorenameEnd at the end.
            If xelStoreDet.Attributes("StoreBrandName") Is Nothing OrElse Trim(xelStoreDet.Attributes("StoreBrandName").Value) = "" Then
                XRReportClass.lblStoreBrandName.Text = xelStoreDet.Attributes("StoreName").Value
            Else
                XRReportClass.lblStoreBrandName.Text = xelStoreDet.Attributes("StoreBrandName").Value
            End If
            ErrorCheck = "21"
            ErrorCheck = "22"

            ' The address is built piece by piece, and only non-blank parts are added. For
            ' example, Address1 "12 Main St", Address2 "Block B", CityName "Pune" and Pincode
            ' "411001" give "12 Main St, Block B" and then "Pune - 411001" on the next line. Only
            ' Address1 replaces the label text; later parts append to it.
            If xelStoreDet.Attributes("Address1") Is Nothing OrElse Trim(xelStoreDet.Attributes("Address1").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text = xelStoreDet.Attributes("Address1").Value & ", "
            End If
            ErrorCheck = "23"
            If xelStoreDet.Attributes("Address2") Is Nothing OrElse Trim(xelStoreDet.Attributes("Address2").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text += xelStoreDet.Attributes("Address2").Value & vbCrLf
            End If
            ErrorCheck = "24"
            If xelStoreDet.Attributes("Address3") Is Nothing OrElse Trim(xelStoreDet.Attributes("Address3").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text += xelStoreDet.Attributes("Address3").Value & ", "
            End If
            ErrorCheck = "25"
            If xelStoreDet.Attributes("CityName") Is Nothing OrElse Trim(xelStoreDet.Attributes("CityName").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text += xelStoreDet.Attributes("CityName").Value
            End If
            ErrorCheck = "26"
            If xelStoreDet.Attributes("Pincode") Is Nothing OrElse Trim(xelStoreDet.Attributes("Pincode").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text += " - " & xelStoreDet.Attributes("Pincode").Value & vbCrLf
            End If
            ErrorCheck = "27"
            If xelStoreDet.Attributes("LandLine") Is Nothing OrElse Trim(xelStoreDet.Attributes("LandLine").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text += "Phone : " & xelStoreDet.Attributes("LandLine").Value
            End If
            ErrorCheck = "28"
            If xelStoreDet.Attributes("Fax") Is Nothing OrElse Trim(xelStoreDet.Attributes("Fax").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text += "  Fax : " & xelStoreDet.Attributes("Fax").Value & vbCrLf
            End If
            ErrorCheck = "29"
            If xelStoreDet.Attributes("Email") Is Nothing OrElse Trim(xelStoreDet.Attributes("Email").Value) = "" Then
            Else
                XRReportClass.lblStoreAddress.Text += "EMail  :" & xelStoreDet.Attributes("Email").Value
            End If
            ErrorCheck = "30"
            ' TIN and CST lines are each added only when present, and "PAN Number: " is always
            ' appended after them with no value.
            If xelStoreDet.Attributes("TINNumber") Is Nothing OrElse Trim(xelStoreDet.Attributes("TINNumber").Value) = "" Then
            Else
                XRReportClass.Lblcst.Text = "TIN Number: " & xelStoreDet.Attributes("TINNumber").Value & vbCrLf
            End If
            ErrorCheck = "31"
            If xelStoreDet.Attributes("CSTNumber") Is Nothing OrElse Trim(xelStoreDet.Attributes("CSTNumber").Value) = "" Then
            Else
                XRReportClass.Lblcst.Text += "CST Number: " & xelStoreDet.Attributes("CSTNumber").Value & vbCrLf
            End If
            XRReportClass.Lblcst.Text += "PAN Number: "
            '*************************************************************************************************************
            ErrorCheck = "32"
            ' The buyer block fills the buyer name, address and tax numbers from the customer XML
            ' loaded above.
            If Not CustomerCode = 0 Then
                ErrorCheck = "33"
                XRReportClass.LblBuyer.Text = "Buyer"
                ErrorCheck = "34"
                If xelcdet.Attributes("CustomerName") Is Nothing OrElse Trim(xelcdet.Attributes("CustomerName").Value) = "" Then
                Else
                    XRReportClass.LblStoreName.Text = xelcdet.Attributes("CustomerName").Value
                End If
                ErrorCheck = "35"
                If xelcdet.Attributes("CAAddress1") Is Nothing OrElse Trim(xelcdet.Attributes("CAAddress1").Value) = "" Then
                Else
                    XRReportClass.lblBuyAdd.Text = xelcdet.Attributes("CAAddress1").Value & vbCrLf
                End If
                ErrorCheck = "36"
                If xelcdet.Attributes("CAAddress2") Is Nothing OrElse Trim(xelcdet.Attributes("CAAddress2").Value) = "" Then
                Else
                    XRReportClass.lblBuyAdd.Text += xelcdet.Attributes("CAAddress2").Value & vbCrLf
                End If
                ErrorCheck = "37"
                If xelcdet.Attributes("CAAddress3") Is Nothing OrElse Trim(xelcdet.Attributes("CAAddress3").Value) = "" Then
                Else
                    XRReportClass.lblBuyAdd.Text += xelcdet.Attributes("CAAddress3").Value & vbCrLf
                End If
                ErrorCheck = "38"
                ' The pincode is checked only inside the city branch, so a pincode without a city
                ' name is not printed.
                If xelcdet.Attributes("CACityName") Is Nothing OrElse Trim(xelcdet.Attributes("CACityName").Value) = "" Then
                Else
                    XRReportClass.lblBuyAdd.Text += xelcdet.Attributes("CACityName").Value
                    ErrorCheck = "39"
                    If xelcdet.Attributes("CAPinCode") Is Nothing OrElse Trim(xelcdet.Attributes("CAPinCode").Value) = "" Then
                    Else
                        XRReportClass.lblBuyAdd.Text += " - " & xelcdet.Attributes("CAPinCode").Value
                    End If
                    ErrorCheck = "40"

                End If
                ' A present TIN is shown in bold, keeping the label's font family and size, and a
                ' CST line is appended to the same label.
                If xelcdet.Attributes("TINNumber") Is Nothing OrElse Trim(xelcdet.Attributes("TINNumber").Value) = "" Then
                Else
                    XRReportClass.LblTIN.Text = ("TIN  : " & xelcdet.Attributes("TINNumber").Value & vbCrLf)
                    XRReportClass.LblTIN.Font = New Font(XRReportClass.LblTIN.Font.FontFamily, XRReportClass.LblTIN.Font.Size, FontStyle.Bold)
                End If
                If xelcdet.Attributes("CSTNumber") Is Nothing OrElse Trim(xelcdet.Attributes("CSTNumber").Value) = "" Then
                Else
                    XRReportClass.LblTIN.Text += "CST : " & xelcdet.Attributes("CSTNumber").Value
                End If
            End If
            '------------------------------------------------------------------
            ErrorCheck = "43"
            ' precision4report is the format string passed to the numeric product bindings below.
            Dim precision4trans As String = Helper.GetPrecision4Trans
            Dim precision4report As String = Helper.GetPrecision4Reports
            '------------------------------------------------------------------
            ErrorCheck = "44"
            XRReportClass.cellInvoiceNo.Text = InvoiceNo
            ErrorCheck = "45"
            Dim OrderReference As String = ""
            Dim ExportDocRef As String = ""
            ' The order reference is read only when present and non-blank; otherwise it stays ""
            ' and the parsing below is skipped.
            If XELBillHead.Attributes("OrderReference") Is Nothing OrElse _
            Trim(XELBillHead.Attributes("OrderReference").Value) = "" Then
            Else
                OrderReference = XELBillHead.Attributes("OrderReference").Value
            End If
            ErrorCheck = "46"
            ' Spaces are removed, and the text is split on ";" into an export part and a store
            ' document part. For example, "EX 12; SD 45" gives "SD45" as the despatch document
            ' number. Fewer than two parts leave the cell unset, and any error here is ignored.
            Try
                If Not OrderReference = "" Then
                    OrderReference = OrderReference.Replace(" ", "")
                    Dim BillFromTo() As String = OrderReference.Split(";")
                    If BillFromTo.Length > 1 Then
                        ExportDocRef = BillFromTo(0)
                        StoreDocNo = BillFromTo(1)
                        XRReportClass.CellDespatchDocNo.Text = StoreDocNo
                    End If
                End If
            Catch ex As Exception

            End Try
            ErrorCheck = "47"
            XRReportClass.cellDate.Text = Format(Print_TransactionDate, "dd/MM/yyyy")
            ' The LRNumber attribute fills CellBuyerOrderNo, and LRDate fills cellLRDate, each
            ' copied as text when non-blank.
            If XELBillHead.Attributes("LRNumber") Is Nothing OrElse _
            Trim(XELBillHead.Attributes("LRNumber").Value) = "" Then
            Else
                XRReportClass.CellBuyerOrderNo.Text = XELBillHead.Attributes("LRNumber").Value
            End If
            ErrorCheck = "47.1"
            If XELBillHead.Attributes("LRDate") Is Nothing OrElse _
            Trim(XELBillHead.Attributes("LRDate").Value) = "" Then
            Else
                XRReportClass.cellLRDate.Text = XELBillHead.Attributes("LRDate").Value
            End If
            '*************************************************************************************************************
            ErrorCheck = "48"
            ' All despatch lookups sit in a Try that swallows failures, so missing despatch data
            ' only leaves the despatch-through and destination cells blank.
            Try
                ' The filter matches the store, the quote-escaped series, the date as yyyy-MM-dd
                ' and the number. This is the same bill the ParamTable keys identify.
                DespatchInfo = New DCHeaderOtherInfo("StoreCode = " & StoreCode & " AND BillSeries='" & Replace(Print_TransactionSeries, "'", "''") & "' AND BillDate='" & Format(Print_TransactionDate, "yyyy-MM-dd") & "' AND BillNumber='" & Print_TransactionNumber & "' ", Con)

                ErrorCheck = "49"

                ErrorCheck = "50"

                ErrorCheck = "51"

                ErrorCheck = "52"
                ' A DocByCode of zero means no despatch mode is recorded, so the name lookup is
                ' skipped.
                If Not DespatchInfo.DocByCode = 0 Then
                    Try
                        Dim DocBy As DocBy = New DocBy("DocByCode=" & DespatchInfo.DocByCode, Con)
                        XRReportClass.CellDespatchThro.Text = DocBy.DocByName
                    Catch ex As DocByNotFoundException
                    Catch ex As Exception
                    End Try
                End If

                ErrorCheck = "53"
                ' The Destination value is used as an AreaCode, and the area name is printed; a
                ' zero value skips the lookup.
                If Not DespatchInfo.Destination = 0 Then
                    Try
                        Dim Area As Area = New Area("AreaCode=" & DespatchInfo.Destination, Con)
                        XRReportClass.cellDestinations.Text = Area.AreaName
                    Catch ex As AreaNotFoundException
                    Catch ex As Exception
                    End Try
                End If
                ErrorCheck = "54"

                ErrorCheck = "55"

            Catch ex As Exception
            End Try
            '*************************************************************************************************************

            ErrorCheck = "56"
            '-----------------------------------------------
            ErrorCheck = "57"
            ' Commits the sub-number edits made above, so the rows are no longer marked as
            ' modified when the report binds to them.
            ds.AcceptChanges()
            ErrorCheck = "58"
            ' DataMember "Product" makes the detail band repeat once per Product row, and each
            ' binding uses the matching "Product.<column>" path.
            XRReportClass.DataSource = ds
            XRReportClass.DataMember = "Product"
            ErrorCheck = "59"
            XRReportClass.cellSno.DataBindings.Add("Text", ds, "Product.SNo")
            XRReportClass.CellItemCode.DataBindings.Add("Text", ds, "Product.ProductCode")
            XRReportClass.cellGoods.DataBindings.Add("Text", ds, "Product.ProductFullName")
            XRReportClass.CellSize.DataBindings.Add("Text", ds, "Product.UnitDescription")
            XRReportClass.cellQuantity.DataBindings.Add("Text", ds, "Product.Quantity")
            XRReportClass.cellMRP.DataBindings.Add("Text", ds, "Product.MRP")
            ' The precision4report format string is applied to the rate, discount, tax and amount
            ' columns; serial number, code, name, size, quantity and MRP are bound unformatted.
            XRReportClass.cellPrice.DataBindings.Add("Text", ds, "Product.Rate", precision4report)
            XRReportClass.CellDiscPer.DataBindings.Add("Text", ds, "Product.PDiscountPer", precision4report)
            XRReportClass.cellDisc.DataBindings.Add("Text", ds, "Product.PDiscountAmt", precision4report)
            XRReportClass.CellVatDesc.DataBindings.Add("Text", ds, "Product.Tax", precision4report)
            XRReportClass.cellTax.DataBindings.Add("Text", ds, "Product.TaxAmount", precision4report)
            XRReportClass.celltotal.DataBindings.Add("Text", ds, "Product.TransactionAmount", precision4report)
            ErrorCheck = "60"

            ErrorCheck = "61"
            ' The "F2" label texts set earlier are converted back to Double. For example, a total
            ' of "1180.00" and a tax of "180.00" give 1000.00 as the total without tax.
            Dim strgrandtotal As Double = XRReportClass.cellGtotal.Text
            ErrorCheck = "62"
            Dim strgrandtax As Double = XRReportClass.cellGtax.Text
            ErrorCheck = "63"
            Dim strTotalwithoutvat As Double = strgrandtotal - strgrandtax
            ErrorCheck = "64"
            XRReportClass.CellTotalwitoTax.Text = strTotalwithoutvat
            ErrorCheck = "65"
            ' Overwrites the unformatted value set just above with the same figure at two
            ' decimals.
            XRReportClass.CellTotalwitoTax.Text = (String.Format("{0:F2}", strTotalwithoutvat))
            ErrorCheck = "66"
            ' Header totals (discount, VAT, round-off, bill amount) are copied as text exactly as
            ' the procedure returned them; blank or missing ones leave their cells as they were.
            If XELBillHead.Attributes("DiscountAmount") Is Nothing OrElse _
           Trim(XELBillHead.Attributes("DiscountAmount").Value) = "" Then
            Else
                XRReportClass.CellDiscountAmt.Text = XELBillHead.Attributes("DiscountAmount").Value
            End If
            If XELBillHead.Attributes("TotalVAT") Is Nothing OrElse _
           Trim(XELBillHead.Attributes("TotalVAT").Value) = "" Then
            Else
                XRReportClass.CellTotalVat.Text = XELBillHead.Attributes("TotalVAT").Value
            End If
            ErrorCheck = "67"

            If XELBillHead.Attributes("ROD") Is Nothing OrElse _
           Trim(XELBillHead.Attributes("ROD").Value) = "" Then
            Else
                XRReportClass.CellRoundOff.Text = XELBillHead.Attributes("ROD").Value
            End If
            ErrorCheck = "68"
            If XELBillHead.Attributes("BillAmount") Is Nothing OrElse _
           Trim(XELBillHead.Attributes("BillAmount").Value) = "" Then
            Else
                XRReportClass.CellTotalBill.Text = XELBillHead.Attributes("BillAmount").Value
            End If
            ErrorCheck = "69"
            ' The words are built from the text now in CellTotalBill, so they follow whatever
            ' BillAmount set there.
            XRReportClass.CellAmtWords.Text = Helper.AmountInWords(XRReportClass.CellTotalBill.Text)

            If XELBillHead.Attributes("AdditionalInformation") Is Nothing OrElse _
            Trim(XELBillHead.Attributes("AdditionalInformation").Value) = "" Then
            Else
                XRReportClass.CellRemarks.Text = XELBillHead.Attributes("AdditionalInformation").Value
            End If
            If XELBillHead.Attributes("DueDate") Is Nothing OrElse _
            Trim(XELBillHead.Attributes("DueDate").Value) = "" Then
            Else
                XRReportClass.CellDueDate.Text = XELBillHead.Attributes("DueDate").Value
            End If

            If xelStoreDet.Attributes("StoreBrandName") Is Nothing OrElse Trim(xelStoreDet.Attributes("StoreBrandName").Value) = "" Then
                XRReportClass.CellStorenameEnd.Text = xelStoreDet.Attributes("StoreName").Value
            Else
                XRReportClass.CellStorenameEnd.Text = xelStoreDet.Attributes("StoreBrandName").Value
            End If

            ' Converts the store's Precision attribute into the format string used for the
            ' appended tax rows.
            PrecisionText = Helper.GetPrecision4FormatFnc(xelStoreDet.Attributes("Precision").Value)
            ' Loads an optional per-store RTF footer named after the store code, so store 17 looks
            ' for Footer/17.rtf. Both paths map the same virtual path, which needs a current
            ' HttpContext.
            If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/billpages/bills/Footer/" & Print_StoreCode & ".rtf")) Then
                XRReportClass.lblTerms.LoadFile(System.Web.HttpContext.Current.Server.MapPath("/shopaid/billpages/bills/Footer/" & Print_StoreCode & ".rtf"))
            End If

            ' The tax breakup comes from a stored procedure called with the same four bill
            ' parameters. Each returned row has a Description and a TaxAmount.
            Using ds4tax As DataTable = New DataTable
                Using cmd4tax As DbCommand = Con.CreateCommand
                    With cmd4tax
                        Using da As DbDataAdapter = Helper.GetDataAdapter
                            .CommandText = "ssp_GetTaxBreakup4WSBillPrint"
                            .CommandType = CommandType.StoredProcedure
                            .Parameters.Add(Factory.CreateParameter(Con, "BDate", Print_TransactionDate))
                            .Parameters.Add(Factory.CreateParameter(Con, "BSeries", Print_TransactionSeries))
                            .Parameters.Add(Factory.CreateParameter(Con, "BNumber", Print_TransactionNumber))
                            .Parameters.Add(Factory.CreateParameter(Con, "SCode", Print_StoreCode))
                            da.SelectCommand = cmd4tax
                            da.Fill(ds4tax)
                        End Using
                    End With
                End Using

                ' TableDes is filled from row index 1, so row 0 is skipped. With one or two tax
                ' rows, the existing rows 1 and 2 are written in place, which needs the table to
                ' already hold rows up to that count.
                Dim TaxTypeCount As Integer = ds4tax.Rows.Count
                Dim dt1 As New DataTable
                dt1.Columns.Add(New DataColumn("Description", System.Type.GetType("System.String")))
                dt1.Columns.Add(New DataColumn("TaxAmount", System.Type.GetType("System.Decimal")))
                If TaxTypeCount < 3 Then
                    For i As Integer = 0 To ds4tax.Rows.Count - 1
                        XRReportClass.TableDes.Rows(i + 1).Cells(0).Text = ds4tax.Rows(i).Item("Description")
                        XRReportClass.TableDes.Rows(i + 1).Cells(1).Text = ds4tax.Rows(i).Item("TaxAmount")
                    Next

                End If
                ' With more than two tax rows, TaxTypeCount - 2 rows are appended first, and then
                ' rows 1 to TaxTypeCount are written. For example, four tax rows append two rows
                ' and fill rows 1–4, which needs at least three existing rows.
                If TaxTypeCount > 2 Then
                    Dim ExtraRowCount As Integer = TaxTypeCount - 2

                    For j As Integer = 0 To ExtraRowCount - 1
                        ' dt1 holds copies of the first ExtraRowCount tax rows, which supply the
                        ' text for the appended rows.
                        Dim dr1 As DataRow = dt1.NewRow
                        dr1.Item("Description") = ds4tax.Rows(j).Item("Description")
                        dr1.Item("TaxAmount") = ds4tax.Rows(j).Item("TaxAmount")
                        dt1.Rows.Add(dr1)
                    Next
                    dt1.AcceptChanges()
                    For k As Integer = 0 To ExtraRowCount - 1
                        Dim drn As DataRow = dt1.Rows(k)
                        ' Each appended row is 20 high with two bordered cells: a centred
                        ' description and a bottom-right amount formatted with PrecisionText.
                        Dim trp As New XRTableRow
                        trp.Height = 20
                        Dim tc As New XRTableCell
                        tc.Text = drn.Item("Description")
                        tc.TextAlignment = TextAlignment.MiddleCenter
                        tc.Borders = BorderSide.All
                        trp.Cells.Add(tc)
                        tc = New XRTableCell
                        tc.Text = Format(drn.Item("TaxAmount"), PrecisionText)
                        tc.TextAlignment = TextAlignment.BottomRight
                        tc.Borders = BorderSide.All
                        trp.Cells.Add(tc)
                        XRReportClass.TableDes.Rows.Add(trp)
                    Next
                    ' Rewrites rows 1 to TaxTypeCount in order with the raw Description and
                    ' TaxAmount values, replacing the text set on the appended rows.
                    For i As Integer = 0 To ds4tax.Rows.Count - 1
                        XRReportClass.TableDes.Rows(i + 1).Cells(0).Text = ds4tax.Rows(i).Item("Description")
                        XRReportClass.TableDes.Rows(i + 1).Cells(1).Text = ds4tax.Rows(i).Item("TaxAmount")
                    Next

                End If
            End Using

            ' The Finally block still runs after this Return and closes the shared connection.
            Return XRReportClass

        Catch ex As Exception
            ' Only the message of the original exception is kept, with the checkpoint before it,
            ' for example "Error At : 20     Error : ...".
            Throw New ApplicationException("Error At : " & ErrorCheck & "     Error : " & ex.Message)

        Finally
            ' Runs on success and on failure, closing the connection unless it is already closed.
            If Not Con.State = ConnectionState.Closed Then
                Con.Close()
            End If
        End Try

    End Function
End Class
