Imports System.Data.Common
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports Xunit

''' <summary>
''' Ralmevan.CreatePrint against PostgreSQL with the shipped schema, on rows of stores 901 and 902
''' that each test puts back first.
''' </summary>
Public Class RalmevanTests

    Private Shared ReadOnly PODate As New Date(2026, 11, 2)
    Private Shared ReadOnly NL As String = vbNewLine

    Public Sub New()
        Dim stores As Integer() = {901, 902}
        Exec("DELETE FROM PODetail WHERE StoreCode = ANY(@p0)", stores)
        Exec("DELETE FROM POHeader WHERE StoreCode = ANY(@p0)", stores)
        Exec("DELETE FROM Store WHERE StoreCode = ANY(@p0)", stores)
        Exec("DELETE FROM Supplier WHERE SupplierCode = @p0", "901")
        Exec("DELETE FROM City WHERE CityCode = @p0", 901)
        Insert("City", 901, "Testcity")
        Insert("Store", 901, "Test Store", "12 Main Road", DBNull.Value, 901, "600001", "", "", "", "")
        Insert("Store", 902, "Other Store", "3 Side Lane", DBNull.Value, 901, DBNull.Value, "", "", "", "")
        Insert("Supplier", "901", "Test Supplier & Co", "1 Mill Road", DBNull.Value, DBNull.Value, 901, "600002", "TIN9", "CST9")
        Insert("POHeader", 901, "T", 1, PODate, False, "901", 12.5D)
        Insert("PODetail", 901, "T", 1, 1, "111", "Rice", 2D, "BAG", 50D, 100D, "5%", 3D, 100.5D)
        Insert("PODetail", 901, "T", 1, 2, "222", "Dal", 1D, "PKT", 50D, 50D, "12.5%", 5.5D, 50D)
        Insert("PODetail", 901, "T", 1, 3, "333", "Salt", 4D, "PKT", 50D, 200D, "5%", 4D, 200D)
        Insert("POHeader", 902, "T", 2, PODate, False, "0", 0D)
        Insert("PODetail", 902, "T", 2, 1, "111", "Rice", 1D, "BAG", 50D, 50D, "5%", 2.5D, 50D)
        Insert("POHeader", 902, "T", 3, PODate, False, "0", 0D)
    End Sub

    <Fact>
    Public Sub CreatePrintFillsTheReportFromThePO()
        Dim report As RPOBill4Ralmevan = Print(901, 1, False)

        Assert.Equal("T1", report.lblInvoiceNo.Text)
        Assert.Equal("Test Store", report.lblStoreName.Text)
        Assert.Equal("12 Main Road," & NL & "Testcity-600001" & NL, report.txtStoreAddress.Text)
        Assert.Equal("Test Supplier & Co," & NL & "1 Mill Road," & NL & "Testcity-600002" & NL, report.lblSuppAddress.Text)
        Assert.Equal("Rs.350.50", report.lblSubTotal.Text)
        Assert.Equal("Rs.7.00  @  5% ; Rs.5.50  @  12.5%;", report.lblDesc.Text)
        Assert.Equal("Rs.363.00", report.lblTotal.Text)

        ' The description cell's binding names the table and column that hold the lines.
        Dim binding = report.txtDescription.DataBindings(0)
        Dim member As String() = binding.DataMember.Split("."c)
        Assert.Same(report.DataSource, binding.DataSource)
        Assert.Equal(report.DataMember, member(0))
        Dim lines As DataTable = CType(report.DataSource, DataSet).Tables(member(0))
        Assert.Equal({"Rice", "Dal", "Salt"}, lines.Rows.Cast(Of DataRow).Select(Function(row) row(member(1)).ToString()))
    End Sub

    <Fact>
    Public Sub SupplierCodeZeroAndStoreWithoutPincodeLeaveTheirLinesOut()
        Dim report As RPOBill4Ralmevan = Print(902, 2, False)

        Assert.Equal("", report.lblSuppAddress.Text)
        Assert.Equal("3 Side Lane," & NL, report.txtStoreAddress.Text)
    End Sub

    <Fact>
    Public Sub APOThatIsNotFoundThrowsWithTheProcedureName()
        Assert.Contains("ssp_POCopyHeaderXML", Assert.Throws(Of ApplicationException)(Sub() Print(901, 999, False)).Message)
        ' The pending flag is part of the match.
        Assert.Contains("ssp_POCopyHeaderXML", Assert.Throws(Of ApplicationException)(Sub() Print(901, 1, True)).Message)
        ' A PO without lines has no detail XML.
        Assert.Contains("ssp_POCopyDetailXML", Assert.Throws(Of ApplicationException)(Sub() Print(902, 3, False)).Message)
    End Sub

    Private Shared Function Print(ByVal store As Integer, ByVal number As Integer, ByVal pending As Boolean) As RPOBill4Ralmevan
        Dim po As IPOPrint = New Ralmevan
        po.StoreCode = store
        po.TransactionSeries = "T"
        po.TransactionNumber = number
        po.TransactionDate = PODate
        po.IsPending = pending
        ' The amounts are formatted in the current culture.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Return CType(po.CreatePrint(), RPOBill4Ralmevan)
    End Function

    Private Shared Sub Insert(ByVal table As String, ByVal ParamArray values As Object())
        Dim names = Enumerable.Range(0, values.Length).Select(Function(i) "@p" & i)
        Exec("INSERT INTO " & table & " VALUES (" & String.Join(", ", names) & ")", values)
    End Sub

    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values As Object())
        Using con As DbConnection = HELPER.GetConnection(), cmd As DbCommand = con.CreateCommand()
            con.Open()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim param As DbParameter = cmd.CreateParameter()
                param.ParameterName = "p" & i
                param.Value = values(i)
                cmd.Parameters.Add(param)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
