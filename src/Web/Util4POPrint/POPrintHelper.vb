Imports System.Data.Common

Namespace Web.Util4POPrint
''' <summary>
''' Calls the database procedures that give a purchase order's header and lines as XML text.
''' </summary>
Public Class POPrintHelper

    Public Shared Function GetPOCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal NullAmount As String) As String
        Return CallPOCopy("ssp_POCopyHeaderXML", Con, ParamTable, NullAmount)
    End Function

    Public Shared Function GetPOCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal NullAmount As String) As String
        Return CallPOCopy("ssp_POCopyDetailXML", Con, ParamTable, NullAmount)
    End Function

    ''' <summary>
    ''' Runs the procedure with the table's PODate, POSeries, PONumber, SCode and Status, and with
    ''' the text that it writes for an amount that the database holds empty. It returns the XML, or
    ''' the procedure's message when the purchase order or its lines are not found.
    ''' </summary>
    Private Shared Function CallPOCopy(ByVal Procedure As String, ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal NullAmount As String) As String
        Using Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT " & Procedure & "(@PODate::date, @POSeries, @PONumber, @SCode, @Status, @NullAmount)"
            For Each Entry As DictionaryEntry In ParamTable
                AddParameter(Cmd, Entry.Key, Entry.Value)
            Next
            AddParameter(Cmd, "NullAmount", NullAmount)
            Return CStr(Cmd.ExecuteScalar())
        End Using
    End Function

    Private Shared Sub AddParameter(ByVal Cmd As DbCommand, ByVal Name As String, ByVal Value As Object)
        Dim Param As DbParameter = Cmd.CreateParameter()
        Param.ParameterName = Name
        Param.Value = Value
        Cmd.Parameters.Add(Param)
    End Sub
End Class
End Namespace
