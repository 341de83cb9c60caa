Imports System.Data.Common

Namespace Shopaid
''' <summary>
''' The row of table Supplier that a filter such as "SupplierCode='7'" selects. Text that the
''' database holds empty reads as "", and no member is set when no row matches.
''' </summary>
Public Class Supplier
    Public SupplierName, SPAddress1, SPAddress2, SPAddress3, SPPinCode, TDTINNumber, TDCSTNumber As String
    ''' <summary>The CityCode of the supplier's city, 0 for none.</summary>
    Public SPCity As Integer

    Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
        Dim Row As DataRow = SelectRow("Supplier", Filter, Con)
        If Row Is Nothing Then
            Return
        End If
        SupplierName = Row("SupplierName").ToString()
        SPAddress1 = Row("SPAddress1").ToString()
        SPAddress2 = Row("SPAddress2").ToString()
        SPAddress3 = Row("SPAddress3").ToString()
        SPCity = CInt(Row("SPCity"))
        SPPinCode = Row("SPPinCode").ToString()
        TDTINNumber = Row("TDTINNumber").ToString()
        TDCSTNumber = Row("TDCSTNumber").ToString()
    End Sub
End Class
End Namespace
