''' <summary>
''' Does the host's part: prints one internal sales bill through the plug-in and writes the
''' report it returns as text. Arguments: store code, bill date (yyyy-MM-dd), series, number.
''' </summary>
Module Program

    Function Main(ByVal Args() As String) As Integer
        Dim Print As IISPrint = New Fennoren.InternalSales.Transaction.MiraZo
        Print.StoreCode = CInt(Args(0))
        Print.TransactionDate = Date.ParseExact(Args(1), "yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
        Print.TransactionSeries = Args(2)
        Print.TransactionNumber = CInt(Args(3))
        Dim Report As XtraReport
        Try
            Report = CType(Print.CreatePrint(), XtraReport)
        Catch ex As ApplicationException
            Console.WriteLine(ex.Message)
            Return 1
        End Try
        For Each Band As Band In Report.Bands
            Console.WriteLine("[" & Band.Name & "]")
            WriteTexts(Band.Controls)
        Next
        ' The detail band prints once for each row of the report's data member.
        Dim Cells = Report.Bands.OfType(Of DetailBand).Single().Controls.OfType(Of XRTable).SelectMany(Function(Table) Table.Rows).SelectMany(Function(Row) Row.Cells)
        For Each Row As DataRow In CType(Report.DataSource, DataSet).Tables(Report.DataMember).Rows
            Console.WriteLine(String.Join(" | ", Cells.SelectMany(Function(Cell) Cell.DataBindings).Select(Function(Binding) Row(Binding.DataMember.Substring(Report.DataMember.Length + 1)))))
        Next
        Return 0
    End Function

    ''' <summary>Writes the non-empty texts of the controls in order, tables and cells included.</summary>
    Private Sub WriteTexts(ByVal Controls As IEnumerable(Of XRControl))
        For Each Control As XRControl In Controls
            If Not String.IsNullOrEmpty(Control.Text) Then Console.WriteLine(Control.Text)
            WriteTexts(Control.Controls)
            If TypeOf Control Is XRTable Then WriteTexts(CType(Control, XRTable).Rows)
            If TypeOf Control Is XRTableRow Then WriteTexts(CType(Control, XRTableRow).Cells)
        Next
    End Sub

End Module
