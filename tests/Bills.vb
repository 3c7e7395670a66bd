''' <summary>
''' Writes test bills into the store database and prints them as the host does. Every bill is of
''' BillDate and from store 901; each test uses bill numbers of its own.
''' </summary>
Friend Module Bills

    Friend ReadOnly BillDate As New Date(2026, 11, 30)

    Friend Sub Execute(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Using Con As NpgsqlConnection = CType(Fennoren.Web.Help.Helper.GetConnection(), NpgsqlConnection)
            Con.Open()
            Using Cmd As New NpgsqlCommand(Sql, Con)
                For Each Value As Object In Values
                    Cmd.Parameters.Add(New NpgsqlParameter With {.Value = Value})
                Next
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Writes the store anew, with no options.</summary>
    Friend Sub WriteStore(ByVal Code As Integer, ByVal Name As String, ByVal City As String, ByVal Pincode As String)
        Execute("INSERT INTO Stores (StoreCode, StoreBrandName, TINNumber, CSTNumber, Address1, CityName, Pincode) VALUES ($1, $2, 'TIN' || $1, 'CST' || $1, 'Street ' || $1, $3, $4) " &
                "ON CONFLICT (StoreCode) DO UPDATE SET StoreBrandName = $2, CityName = $3, Pincode = $4", Code, Name, City, Pincode)
        Execute("DELETE FROM StoreOptions WHERE StoreCode = $1", Code)
    End Sub

    ''' <summary>
    ''' Writes bill Series Number of store 901 anew, sent to Customer, with one line for each
    ''' {Quantity, ItemCost, PDiscountAmt, TaxPercentage, TaxAmount, GrossWithoutBDiscount}.
    ''' </summary>
    Friend Sub WriteBill(ByVal Series As String, ByVal Number As Integer, ByVal Customer As Integer, ByVal BillAmount As Decimal, ByVal DiscountAmount As Decimal, ByVal ParamArray Lines()() As Decimal)
        Execute("DELETE FROM BillHeader WHERE StoreCode = 901 AND BillDate = $1 AND BillSeries = $2 AND BillNumber = $3", BillDate, Series, Number)
        Execute("INSERT INTO BillHeader (StoreCode, BillDate, BillSeries, BillNumber, CustomerCode, Transport, BillAmount, DiscountAmount, TotalQuantity, TotalVAT) " &
                "VALUES (901, $1, $2, $3, $4, 'Van', $5, $6, $7, $8)", BillDate, Series, Number, Customer, BillAmount, DiscountAmount, Lines.Sum(Function(Line) Line(0)), Lines.Sum(Function(Line) Line(4)))
        For SNo As Integer = 1 To Lines.Length
            Dim Line() As Decimal = Lines(SNo - 1)
            Execute("INSERT INTO BillDetail (StoreCode, BillDate, BillSeries, BillNumber, SNo, ProductName, Quantity, ItemCost, PDiscountAmt, TaxPercentage, TaxAmount, GrossWithoutBDiscount) " &
                    "VALUES (901, $1, $2, $3, $4, 'Item ' || $4, $5, $6, $7, $8, $9, $10)", BillDate, Series, Number, SNo, Line(0), Line(1), Line(2), Line(3), Line(4), Line(5))
        Next
    End Sub

    ''' <summary>Prints bill Series Number of store 901 through the plug-in, as the host does.</summary>
    Friend Function Print(ByVal Series As String, ByVal Number As Integer) As RPrint4ISCHPlus
        Dim Host As IISPrint = New MiraZo
        Host.StoreCode = 901
        Host.TransactionDate = BillDate
        Host.TransactionSeries = Series
        Host.TransactionNumber = Number
        Return CType(Host.CreatePrint(), RPrint4ISCHPlus)
    End Function

End Module
