''' <summary>
''' Reads report headers on the central database's open connection, DbCenter.
''' </summary>
Public Class Report_DBAccess
    ''' <summary>
    ''' The header rows of report pRptNo, in the order they were entered.
    ''' </summary>
    Public Function GetFromReportHeaderTax(ByVal pRptNo As Integer) As DataTable
        Dim cmd As New NpgsqlCommand("SELECT rptNo, FldName, HeaderName FROM ReportHeader WHERE rptNo = @rptNo", DbCenter)
        Dim dt As New DataTable
        cmd.Parameters.AddWithValue("rptNo", pRptNo)
        Call New NpgsqlDataAdapter(cmd).Fill(dt)
        Return dt
    End Function
End Class
