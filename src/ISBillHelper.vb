Namespace Global.Fennoren.Web.Util4ISPrint

    ''' <summary>
    ''' Reads an internal sales bill for printing. Each call returns the procedure's XML text, or
    ''' the error text where the bill is not found or the call fails.
    ''' </summary>
    Public Class ISBillHelper

        ''' <summary>The bill's header, by the table's BDate, BSeries, BNumber and SCode.</summary>
        Public Shared Function GetBillCopyHeader4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable) As String
            Return GetBillCopy(Con, ParamTable, "ssp_BillCopyHeader4Print")
        End Function

        ''' <summary>The bill's lines, amounts to Precision decimals and quantities to Precision4Qty.</summary>
        Public Shared Function GetBillCopyDetail4Print(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal Precision As String, ByVal Precision4Qty As String) As String
            Dim Params As Hashtable = CType(ParamTable.Clone(), Hashtable)
            Params.Add("Precision", CInt(Precision))
            Params.Add("Precision4Qty", CInt(Precision4Qty))
            Return GetBillCopy(Con, Params, "ssp_BillCopyDetail4Print")
        End Function

        Private Shared Function GetBillCopy(ByVal Con As DbConnection, ByVal ParamTable As Hashtable, ByVal ProcedureName As String) As String
            Dim Result As New DataSet
            Try
                Fennoren.Web.Help.Helper.GetResult(Con, ParamTable, ProcedureName, True, Nothing, Result, Nothing, Nothing)
                Return CStr(Result.Tables(0).Rows(0)(0))
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Class

End Namespace
