' Builds a printable purchase-order report for one store's order. The store code, date, series,
' number and pending flag must be set through the properties before CreatePrint is called.
' CreatePrint fetches header and detail XML through POPrintHelper and loads the detail lines into
' a DataSet named "Products" that feeds the report's repeating fields. It fills the store and
' supplier address labels from Store, Supplier and City lookups, then totals tax per tax
' description. The database connection sits in the Con field for the length of one CreatePrint
' call and is closed in its Finally block.
Imports Fennoren.Shopaid
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Util4POPrint
Imports System.Data.Common
Imports System.Xml
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Namespace PO.Transaction
Public Class Ralmevan
    Implements IPOPrint

    ''' <summary>
    ''' These fields back the IPOPrint properties below. CreatePrint reads only the store code,
    ''' date, number, series and pending flag.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_IsPending As Boolean

    ''' <summary>
    ''' Held as a field rather than a local, so the Finally block can close it after any failure.
    ''' Each CreatePrint call replaces it.
    ''' </summary>
    Dim Con As DbConnection

    ''' <summary>
    ''' Returns an RPOBill4Ralmevan typed as Object. The report is filled from two XML strings: the
    ''' header supplies the invoice labels, SupplierCode and TotalVat, and the detail supplies the
    ''' product rows and tax lines. Any failure is rethrown to the caller.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Interfaces.IPOPrint.CreatePrint
        Dim POCopyHeader4Print As String
        Dim POCopyDetail4Print As String
        Dim dsPO As DataSet
        Dim doc, detdoc As XmlDocument
        Dim nodePODetails As XmlNodeList
        Dim nodePODetail As XmlNode
        Dim nodePOHeader As XmlNode
        Dim report As RPOBill4Ralmevan
        Dim sFormat As String
        Dim dtTaxTable As DataTable
        Dim TaxRow, newTaxRow As DataRow
        Dim store As Store
        Dim ParamTable As Hashtable

        Dim storeAddress As New Text.StringBuilder()
        Dim supplierAddress As New Text.StringBuilder

        Dim dcPrimary(1) As DataColumn
        Dim dblSubTotal As Double = 0.00
        Try
            ' The helper may hand back a connection that is already open, so Open is called only
            ' when it is not.
            Con = Web.Help.HELPER.GetConnection()
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            ' Custom format with two fixed decimals, so a sum of 315.5 prints as 315.50 behind the
            ' "Rs." prefix.
            sFormat = "##,##,##,###.00"
            report = New RPOBill4Ralmevan
            ' The same parameter table and "0.00" argument go to both helper calls, so the header
            ' and the detail describe the same order.
            ParamTable = New Hashtable
            ParamTable.Add("PODate", Print_TransactionDate)
            ParamTable.Add("POSeries", Print_TransactionSeries)
            ParamTable.Add("PONumber", Print_TransactionNumber)
            ParamTable.Add("SCode", Print_StoreCode)
            ParamTable.Add("Status", IsPending)
            POCopyHeader4Print = POPrintHelper.GetPOCopyHeader4Print(Con, ParamTable, "0.00")
            POCopyDetail4Print = POPrintHelper.GetPOCopyDetail4Print(Con, ParamTable, "0.00")

            ' A result without the expected root element is treated as an error message. It is
            ' thrown with the procedure name appended, so the caller sees which query failed.
            If POCopyHeader4Print.Contains("<POCopy>") Then
                doc = New XmlDocument
                If Not (POCopyHeader4Print Is Nothing) Then
                    doc.LoadXml(POCopyHeader4Print)
                End If
            Else
                Throw New ApplicationException(POCopyHeader4Print & " - ssp_POCopyHeaderXML")
            End If
            ' Same check for the detail XML, which must contain the PODetails root.
            If POCopyDetail4Print.Contains("<PODetails>") Then
                detdoc = New XmlDocument
                If Not (POCopyDetail4Print Is Nothing) Then
                    detdoc.LoadXml(POCopyDetail4Print)
                End If
            Else
                Throw New ApplicationException(POCopyDetail4Print & " - ssp_POCopyDetailXML")
            End If

            ' The detail XML is parsed twice: as an XmlDocument for the subtotal loop, and into
            ' this DataSet for data binding and the tax grouping.
            Dim detailReader As New IO.StringReader(POCopyDetail4Print)
            dsPO = New DataSet("Products")
            dsPO.ReadXml(detailReader)
            ' ReadXml names the table after the PODetail elements; the report's DataMember and
            ' bindings below read it as "Products".
            dsPO.Tables(0).TableName = "Products"

            ' If the header has no PO element this is Nothing, and the first attribute read below
            ' throws. The Finally block still closes the connection.
            nodePOHeader = doc.DocumentElement.SelectSingleNode("//POCopy/PO")

            nodePODetails = detdoc.DocumentElement.SelectNodes("//PODetails/PODetail")

            For Each nodePODetail In nodePODetails
                ' Val reads the leading number only, so an empty or malformed NetAmount adds 0.
                dblSubTotal += Val(nodePODetail.Attributes("NetAmount").Value)
                report.lblSubTotal.Text = "Rs." & Format(dblSubTotal, sFormat)
            Next

            ' Store is looked up by a filter string built from the numeric store code.
            store = New Store("StoreCode = " & Print_StoreCode, Con)

            report.lblHeader.Text = store.Address1

            report.lblInvoice.Text = nodePOHeader.Attributes("PODate").Value
            ' Series and number are joined with no separator, so series "A" with number "17" shows
            ' as "A17".
            report.lblInvoiceNo.Text = nodePOHeader.Attributes("POSeries").Value + _
                                    nodePOHeader.Attributes("PONumber").Value
            If store.Address1 <> "" Then
                report.lblStoreName.Text = store.Address1
            End If
            If store.Address2 <> "" Then
                storeAddress.Append(store.Address2 & "," & vbNewLine)
            End If

            If store.Address3 <> "" Then
                storeAddress.Append(store.Address3 & "," & vbNewLine)
            End If

            ' The city line is added only when the store has a city code and a pincode, as
            ' "CityName-Pincode". For example, a city named "X" with pincode "123" gives "X-123".
            If store.City <> 0 Then
                Dim storeCity As New City("CityCode=" & store.City, Con)

                If store.Pincode <> "" Then
                    storeAddress.Append(storeCity.CityName & "-" & store.Pincode & vbNewLine)
                End If

            End If

            If store.LandLine <> "" Then
                report.lblSTel.Text = store.LandLine
            End If

            If store.Fax <> "" Then
                report.lblTFax.Text = store.Fax
            End If

            If store.CSTNumber <> "" Then
                report.txtCSTCas.Text = ":" & store.CSTNumber & " w.e.f. 12th Aug 2009"
            End If

            If store.TINNumber <> "" Then
                report.lblTinNo.Text = ":" & store.TINNumber & " w.e.f. 12th Aug 2009"
            End If

            Dim supplier As Supplier

            ' Supplier details are printed only when SupplierCode reads as a non-zero number
            ' through Val. Single quotes are doubled before the code goes into the quoted filter.
            If Val(nodePOHeader.Attributes("SupplierCode").Value) <> 0 Then

                supplier = New Supplier("SupplierCode='" & Replace(nodePOHeader.Attributes("SupplierCode").Value, "'", "''") & "'", Con)

                ' Supplier address lines follow the same layout as the store's: each part ends
                ' with a comma and a newline, and the city line is added only with both a city
                ' code and a pincode.
                supplierAddress.Append(supplier.SupplierName & "," & vbNewLine)
                If supplier.SPAddress1 <> "" Then
                    supplierAddress.Append(supplier.SPAddress1 & "," & vbNewLine)
                End If

                If supplier.SPAddress2 <> "" Then
                    supplierAddress.Append(supplier.SPAddress2 & "," & vbNewLine)
                End If

                If supplier.SPAddress3 <> "" Then
                    supplierAddress.Append(supplier.SPAddress3 & "," & vbNewLine)
                End If
                If supplier.SPCity <> 0 Then
                    Dim supplierCity As New City("CityCode=" & supplier.SPCity, Con)

                    If supplier.SPPinCode <> "" Then
                        supplierAddress.Append(supplierCity.CityName & "-" & supplier.SPPinCode & vbNewLine)
                    End If

                End If

                If supplier.TDTINNumber <> "" Then
                    report.lblSuppVATNo.Text = ":" & supplier.TDTINNumber
                End If

                If supplier.TDCSTNumber <> "" Then
                    report.lblSuppCSTNo.Text = ":" & supplier.TDCSTNumber
                End If

            End If


            ' Both address labels are always assigned, so with no supplier the supplier label
            ' comes out blank.
            report.lblSuppAddress.Text = supplierAddress.ToString()
            report.txtStoreAddress.Text = storeAddress.ToString()

            ' The DataMember and every binding path depend on the table having been renamed to
            ' "Products". Each bound column must be present as an attribute in the detail XML.
            report.DataSource = dsPO
            report.DataMember = "Products"

            report.txtDescription.DataBindings.Add("Text", dsPO, "Products.ProductName")
            report.txtQty.DataBindings.Add("Text", dsPO, "Products.StockOrdered")
            report.txtEAN.DataBindings.Add("Text", dsPO, "Products.EANCode")
            report.txtUnit.DataBindings.Add("Text", dsPO, "Products.UnitDescription")
            report.txtAmount.DataBindings.Add("Text", dsPO, "Products.TotalPrice")
            report.txtUnitPrice.DataBindings.Add("Text", dsPO, "Products.PurchasePrice")
            report.txtVAT.DataBindings.Add("Text", dsPO, "Products.TaxDescription")

#Region "TaxTotal"
            ' TaxDesc is the primary key, so Rows.Find merges detail lines that share a tax
            ' description. For example, two lines with the same description and Vat 2.5 and 4
            ' leave one row with TaxAmt 6.5.
            dtTaxTable = New DataTable("TaxTable")
            dtTaxTable.Columns.Add(New DataColumn("TaxDesc", GetType(String)))
            dtTaxTable.Columns.Add(New DataColumn("TaxAmt", GetType(Decimal)))

            dcPrimary(0) = dtTaxTable.Columns("TaxDesc")
            dtTaxTable.PrimaryKey = dcPrimary

            For Each TaxRow In dsPO.Tables(0).Rows
                newTaxRow = dtTaxTable.Rows.Find(TaxRow.Item("TaxDescription"))
                If Not (newTaxRow Is Nothing) Then
                    ' Val converts both the stored total and the line's Vat, so a non-numeric Vat
                    ' on a repeated description adds 0.
                    newTaxRow.Item("TaxAmt") = Val(newTaxRow.Item("TaxAmt")) + Val(TaxRow.Item("Vat"))
                Else
                    newTaxRow = dtTaxTable.NewRow()
                    newTaxRow.Item("TaxDesc") = TaxRow.Item("TaxDescription")
                    newTaxRow.Item("TaxAmt") = TaxRow.Item("Vat")
                    dtTaxTable.Rows.Add(newTaxRow)
                End If
                dtTaxTable.AcceptChanges()
            Next

            Dim Style As New System.Drawing.Font("Tahoma", 8, Drawing.FontStyle.Regular)

            Dim i As Integer

            ' Rows are joined in the order they were first seen. The first entry ends with " ; "
            ' and later entries end with ";", for example "Rs.6.50  @  D1 ; Rs.3.00  @  D2;".
            For i = 0 To dtTaxTable.Rows.Count - 1
                newTaxRow = dtTaxTable.Rows.Item(i)
                Select Case i + 1
                    Case 1
                        report.lblDesc.Text = "Rs." & Format(newTaxRow.Item("TaxAmt"), sFormat) & _
                        "  @  " & newTaxRow.Item("TaxDesc") & " ; "
                    Case Else
                        report.lblDesc.Text = report.lblDesc.Text & "Rs." & Format(newTaxRow.Item("TaxAmt"), sFormat) & _
                        "  @  " & newTaxRow.Item("TaxDesc") & ";"
                End Select
            Next
            Style.Dispose()


            ' The grand total is the sum of line NetAmount values plus the header's TotalVat, not
            ' the per-rate tax summary. For example, NetAmount 100.50 and 200 with TotalVat 15
            ' gives Rs.315.50. An empty or non-numeric TotalVat counts as 0 through Val.
            report.lblTotal.Text = "Rs." & Format(dblSubTotal + Val(nodePOHeader.Attributes("TotalVat").Value), sFormat)
#End Region

            Return report

        Catch ex As Exception
            ' Rethrows to the caller. The Finally block still runs first.
            Throw ex
        Finally
            ' The report binds to the in-memory DataSet, so closing the connection here leaves the
            ' returned report usable.
            If Con IsNot Nothing AndAlso Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Stored and returned only; nothing in this class reads it.
    ''' </summary>
    Public Property FilePath As String Implements Interfaces.IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned only; nothing in this class reads it.
    ''' </summary>
    Public Property Mode As String Implements Interfaces.IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' Used both as a query parameter and in the Store lookup filter.
    ''' </summary>
    Public Property StoreCode As Integer Implements Interfaces.IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber As Integer Implements Interfaces.IPOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to the helper as the "PODate" parameter.
    ''' </summary>
    Public Property TransactionDate As Date Implements Interfaces.IPOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to the helper as the "PONumber" parameter.
    ''' </summary>
    Public Property TransactionNumber As Integer Implements Interfaces.IPOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to the helper as the "POSeries" parameter.
    ''' </summary>
    Public Property TransactionSeries As String Implements Interfaces.IPOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned only; nothing in this class reads it.
    ''' </summary>
    Public Property [Type] As String Implements Interfaces.IPOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

    ''' <summary>
    ''' Passed to both helper calls as the "Status" parameter.
    ''' </summary>
    Public Property IsPending As Boolean Implements Interfaces.IPOPrint.IsPending
        Get
            Return Print_IsPending
        End Get
        Set(ByVal value As Boolean)
            Print_IsPending = value
        End Set
    End Property


    ''' <summary>
    ''' The getter has no Return, so it always yields Nothing, and the setter discards the value.
    ''' </summary>
    Public Property ImagePath As String Implements Interfaces.IPOPrint.ImagePath
        Get

        End Get
        Set(ByVal value As String)

        End Set
    End Property
End Class
End Namespace
