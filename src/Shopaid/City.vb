Imports System.Data.Common

Namespace Shopaid
''' <summary>
''' The row of table City that a filter such as "CityCode=5" selects. The name stays empty when no
''' row matches.
''' </summary>
Public Class City
    Public CityName As String

    Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
        Dim Row As DataRow = SelectRow("City", Filter, Con)
        If Row IsNot Nothing Then
            CityName = Row("CityName").ToString()
        End If
    End Sub
End Class
End Namespace
