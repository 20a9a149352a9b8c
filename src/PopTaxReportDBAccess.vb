Namespace DBServiceSrv
    ''' <summary>
    ''' Reads the report center's tax tables, each call on a connection of its own.
    ''' </summary>
    Public Class PopTaxReportDBAccess
        ''' <summary>
        ''' The month tax print summed per department class, ordered by department class.
        ''' </summary>
        Public Function PopMonthTaxPrintByDepartmentClass(ByVal pCnName As String, ByVal pCnRepCenter As String) As DataTable
            Return FillTable(New NpgsqlCommand("SELECT DeptClass, SUM(Tax) AS Tax FROM PopMonthTaxPrint GROUP BY DeptClass ORDER BY DeptClass"), pCnName, pCnRepCenter)
        End Function

        ''' <summary>
        ''' The month view's figures of kind pKind, one row per grid cell.
        ''' </summary>
        Public Function PopMonthTaxByKind(ByVal pKind As String, ByVal pCnName As String, ByVal pCnRepCenter As String) As DataTable
            Dim cmd As New NpgsqlCommand("SELECT RowNo, ColNo, Amount FROM PopMonthTax WHERE Kind = @Kind")
            cmd.Parameters.AddWithValue("Kind", pKind)
            Return FillTable(cmd, pCnName, pCnRepCenter)
        End Function

        ''' <summary>
        ''' Runs pCmd on a connection from the connection string named pCnName, searching the schema
        ''' pCnRepCenter, and closes the connection again.
        ''' </summary>
        Private Function FillTable(ByVal pCmd As NpgsqlCommand, ByVal pCnName As String, ByVal pCnRepCenter As String) As DataTable
            Dim cnString As New NpgsqlConnectionStringBuilder(ConfigurationManager.ConnectionStrings(pCnName).ConnectionString)
            Dim dt As New DataTable
            cnString.SearchPath = pCnRepCenter
            Using cn As New NpgsqlConnection(cnString.ConnectionString)
                pCmd.Connection = cn
                Call New NpgsqlDataAdapter(pCmd).Fill(dt)
            End Using
            Return dt
        End Function
    End Class
End Namespace
