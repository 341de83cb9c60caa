Imports System.Data.Common

Namespace Shopaid
''' <summary>
''' The row of table Store that a filter such as "StoreCode = 1" selects. Text that the database
''' holds empty reads as "", and no member is set when no row matches.
''' </summary>
Public Class Store
    Public Address1, Address2, Address3, Pincode, LandLine, Fax, CSTNumber, TINNumber As String
    ''' <summary>The CityCode of the store's city, 0 for none.</summary>
    Public City As Integer

    Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
        Dim Row As DataRow = SelectRow("Store", Filter, Con)
        If Row Is Nothing Then
            Return
        End If
        Address1 = Row("Address1").ToString()
        Address2 = Row("Address2").ToString()
        Address3 = Row("Address3").ToString()
        City = CInt(Row("City"))
        Pincode = Row("Pincode").ToString()
        LandLine = Row("LandLine").ToString()
        Fax = Row("Fax").ToString()
        CSTNumber = Row("CSTNumber").ToString()
        TINNumber = Row("TINNumber").ToString()
    End Sub
End Class
End Namespace
