Namespace Global.Fennoren.Web.Help

    ''' <summary>
    ''' Database and text helpers of the print plug-ins: the store database is reached through the
    ''' "StoreDatabase" connection string of the host program's config file.
    ''' </summary>
    Public Class Helper

        Private Shared ReadOnly Units() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten",
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>A new, closed connection to the store database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("StoreDatabase").ConnectionString)
        End Function

        ''' <summary>The store's value for the option key, or Nothing where the store has none.</summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal ParamKey As String, ByVal StoreCode As Integer, ByVal Con As DbConnection, ByVal Trans As DbTransaction) As String
            Using Cmd As New NpgsqlCommand("SELECT OptionValue FROM StoreOptions WHERE StoreCode = @StoreCode AND ParamKey = @ParamKey", CType(Con, NpgsqlConnection), CType(Trans, NpgsqlTransaction))
                Cmd.Parameters.AddWithValue("StoreCode", StoreCode)
                Cmd.Parameters.AddWithValue("ParamKey", ParamKey)
                Return CType(Cmd.ExecuteScalar(), String)
            End Using
        End Function

        ''' <summary>
        ''' Runs a procedure of one parameter on a connection of its own and returns the text it
        ''' gives, or the error text where the call fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal ProcedureName As String, ByVal Value As Object) As String
            Try
                Using Con As NpgsqlConnection = CType(GetConnection(), NpgsqlConnection)
                    Con.Open()
                    Using Cmd As New NpgsqlCommand(ProcedureName, Con) With {.CommandType = CommandType.StoredProcedure}
                        ' Sent untyped, so that the server reads it as the procedure's parameter type.
                        Cmd.Parameters.Add(New NpgsqlParameter With {.Value = CStr(Value), .NpgsqlDbType = NpgsqlTypes.NpgsqlDbType.Unknown})
                        Return CStr(Cmd.ExecuteScalar())
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Runs the command with the table's keys as parameter names and fills Result with its rows,
        ''' as TableName where one is given.
        ''' </summary>
        Public Shared Sub GetResult(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal CommandText As String, ByVal IsStoredProcedure As Boolean, ByVal Trans As DbTransaction, ByVal Result As DataSet, ByVal TableName As String, ByVal Timeout As Integer?)
            Using Cmd As New NpgsqlCommand(CommandText, CType(Con, NpgsqlConnection), CType(Trans, NpgsqlTransaction))
                If IsStoredProcedure Then Cmd.CommandType = CommandType.StoredProcedure
                If Timeout.HasValue Then Cmd.CommandTimeout = Timeout.Value
                For Each Param As DictionaryEntry In ParamTable
                    Cmd.Parameters.AddWithValue(CStr(Param.Key), Param.Value)
                Next
                Using Adapter As New NpgsqlDataAdapter(Cmd)
                    Adapter.Fill(Result, If(TableName, "Table"))
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' The amount in English words, rupees and paise, with Indian grouping: "1234.50" gives
        ''' "One Thousand Two Hundred Thirty Four Rupees and Fifty Paise".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal Amount As String) As String
            Dim Value As Decimal = Math.Round(Decimal.Parse(Amount, Globalization.CultureInfo.InvariantCulture), 2)
            Dim Rupees As Long = CLng(Math.Truncate(Value))
            Dim Paise As Long = CLng((Value - Rupees) * 100)
            AmountInWords = If(Rupees = 0, "Zero", NumberInWords(Rupees)) & " Rupees"
            If Paise > 0 Then AmountInWords &= " and " & NumberInWords(Paise) & " Paise"
        End Function

        Private Shared Function NumberInWords(ByVal Number As Long) As String
            For Each Group In {(10000000L, "Crore"), (100000L, "Lakh"), (1000L, "Thousand"), (100L, "Hundred")}
                If Number >= Group.Item1 Then
                    Return (NumberInWords(Number \ Group.Item1) & " " & Group.Item2 & " " & NumberInWords(Number Mod Group.Item1)).Trim()
                End If
            Next
            If Number >= 20 Then Return (Tens(CInt(Number \ 10)) & " " & Units(CInt(Number Mod 10))).Trim()
            Return Units(CInt(Number))
        End Function

    End Class

End Namespace
