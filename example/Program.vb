Imports System.Globalization
Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' An example host program: it prints one purchase order through Ralmevan and writes the returned
''' report out as text, band by band, then the lines of its data source.
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 5 Then
            Console.WriteLine("Usage: PrintPO.exe <store code> <series> <number> <date yyyy-MM-dd> <pending true|false>")
            Return 1
        End If
        Dim print As IPOPrint = New Ralmevan
        print.StoreCode = CInt(args(0))
        print.TransactionSeries = args(1)
        print.TransactionNumber = CInt(args(2))
        print.TransactionDate = Date.ParseExact(args(3), "yyyy-MM-dd", CultureInfo.InvariantCulture)
        print.IsPending = Boolean.Parse(args(4))
        Dim report As XtraReport = CType(print.CreatePrint(), XtraReport)

        Dim columns As New List(Of String)
        For Each band As Band In report.Bands
            Console.WriteLine("[" & band.Name & "]")
            WriteControls(band.Controls, columns)
        Next
        Console.WriteLine("[Lines: " & String.Join(" | ", columns) & "]")
        For Each row As DataRow In CType(report.DataSource, DataSet).Tables(report.DataMember).Rows
            Console.WriteLine(String.Join(" | ", columns.Select(Function(column) row(column).ToString())))
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Writes the text of each control that has one, table cells and nested controls included, and
    ''' collects the columns that the controls are bound to.
    ''' </summary>
    Private Sub WriteControls(ByVal controls As IEnumerable(Of XRControl), ByVal columns As List(Of String))
        For Each control As XRControl In controls
            If Not String.IsNullOrEmpty(control.Text) Then
                Console.WriteLine(control.Name & ": " & control.Text.TrimEnd())
            End If
            For Each binding As XRBinding In control.DataBindings
                columns.Add(binding.DataMember.Substring(binding.DataMember.IndexOf("."c) + 1))
            Next
            If TypeOf control Is XRTable Then
                For Each tableRow As XRTableRow In CType(control, XRTable).Rows
                    WriteControls(tableRow.Cells, columns)
                Next
            End If
            WriteControls(control.Controls, columns)
        Next
    End Sub

End Module
