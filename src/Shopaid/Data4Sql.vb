Imports System.Data.Common

Namespace Shopaid
''' <summary>
''' The loading that the Shopaid records share.
''' </summary>
Public Module Data4Sql
    ''' <summary>
    ''' The first row of the table that the filter selects, or Nothing when none does. The filter is
    ''' SQL that the caller builds, such as "StoreCode = 1".
    ''' </summary>
    Public Function SelectRow(ByVal TableName As String, ByVal Filter As String, ByVal Con As DbConnection) As DataRow
        Dim Table As New DataTable(TableName)
        Using Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT * FROM " & TableName & " WHERE " & Filter
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                Table.Load(Reader)
            End Using
        End Using
        If Table.Rows.Count = 0 Then
            Return Nothing
        End If
        Return Table.Rows(0)
    End Function
End Module
End Namespace
