Partial Class RebateReportForm

    ''' <summary>
    ''' Loads the tax rebate report screen. The constructor builds the controls and attaches the
    ''' text-change and radio-button handlers, and the load handler then connects to the central
    ''' database, writes one header name onto every tax-description label, asks ShowData for the
    ''' month view, reads a per-department print table and disconnects. The Integer and String
    ''' fields at the top are class-level state that every method in the partial class can read.
    ''' </summary>
    Dim mTotal As Integer
    Dim mTotalM As Integer
    Dim mTotalF As Integer
    Dim mTax As Integer
    Dim mTaxM As Integer
    Dim mTaxF As Integer
    Dim mKindImport As String
    Dim mFileName As String
    Dim mPath As String
    Dim mDefPath As String
    Dim mSearchFacultyCode As String
    Dim mSearchFacultyName As String

    ''' <summary>
    ''' Values start at 1, whereas the text box and label suffixes in the grid run from 0 to 15, so
    ''' any code mapping between them must offset by one.
    ''' </summary>
    Public Enum ReportColumn As Integer
        Column1 = 1
        Column2 = 2
        Column3 = 3
        Column4 = 4
        Column5 = 5
        Column6 = 6
        Column7 = 7
        Column8 = 8
        Column9 = 9
        Column10 = 10
        Column11 = 11
        Column12 = 12
        Column13 = 13
        Column14 = 14
        Column15 = 15
        Column16 = 16
    End Enum

    ''' <summary>
    ''' Rows are numbered from 1, the same way as ReportColumn.
    ''' </summary>
    Private Enum ReportRow As Integer
        Row1 = 1
        Row2 = 2
        Row3 = 3
        Row4 = 4
        Row5 = 5
        Row6 = 6
        Row7 = 7
        Row8 = 8
    End Enum

    ''' <summary>
    ''' InitializeComponent must run before the AddHandler calls, because the text boxes, button and
    ''' radio buttons only exist once it has created them. Attaching handlers here means they fire
    ''' on every later text or check change, including changes made from code.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler TxtFY0607_2.TextChanged, AddressOf TxtFY0607_2_TextChanged
        AddHandler TxtFY0607_0.TextChanged, AddressOf TxtFY0607_0_TextChanged
        AddHandler TxtFY0708_2.TextChanged, AddressOf TxtFY0708_2_TextChanged
        AddHandler TxtFY0708_0.TextChanged, AddressOf TxtFY0708_0_TextChanged
        AddHandler TxtFY0809_2.TextChanged, AddressOf TxtFY0809_2_TextChanged
        AddHandler btn_ExprtExcell.Click, AddressOf btn_ExprtExcell_Click
        AddHandler TxtFY0405_2.TextChanged, AddressOf TxtFY0405_2_TextChanged
        AddHandler TxtFY0405_0.TextChanged, AddressOf TxtFY0405_0_TextChanged
        AddHandler TxtFY0506_2.TextChanged, AddressOf TxtFY0506_2_TextChanged
        AddHandler TxtFY0506_0.TextChanged, AddressOf TxtFY0506_0_TextChanged
        AddHandler TxtCY910_2.TextChanged, AddressOf TxtCY910_2_TextChanged
        AddHandler TxtCY910_1.TextChanged, AddressOf TxtCY910_1_TextChanged
        AddHandler TxtCY910_0.TextChanged, AddressOf TxtCY910_0_TextChanged
        AddHandler TxtFY0809_0.TextChanged, AddressOf TxtFY0809_0_TextChanged
        AddHandler RBtn_M1.CheckedChanged, AddressOf RBtn_M1_CheckedChanged
        AddHandler RBtn_SSC1.CheckedChanged, AddressOf RBtn_SSC1_CheckedChanged
        AddHandler RBtn_SC1.CheckedChanged, AddressOf RBtn_SC1_CheckedChanged
        AddHandler RBtn_F1.CheckedChanged, AddressOf RBtn_F1_CheckedChanged
        AddHandler RBtn_M6.CheckedChanged, AddressOf RBtn_M6_CheckedChanged
        AddHandler RBtn_M5.CheckedChanged, AddressOf RBtn_M5_CheckedChanged
        AddHandler RBtn_M4.CheckedChanged, AddressOf RBtn_M4_CheckedChanged
        AddHandler RBtn_M3.CheckedChanged, AddressOf RBtn_M3_CheckedChanged
        AddHandler RBtn_M2.CheckedChanged, AddressOf RBtn_M2_CheckedChanged
        AddHandler RBtn_SSC2.CheckedChanged, AddressOf RBtn_SSC2_CheckedChanged
        AddHandler RBtn_SC2.CheckedChanged, AddressOf RBtn_SC2_CheckedChanged
        AddHandler RBtn_F2.CheckedChanged, AddressOf RBtn_F2_CheckedChanged
        AddHandler RBtn_F5.CheckedChanged, AddressOf RBtn_F5_CheckedChanged
        AddHandler RBtn_F3.CheckedChanged, AddressOf RBtn_F3_CheckedChanged
        AddHandler RBtn_F4.CheckedChanged, AddressOf RBtn_F4_CheckedChanged
        AddHandler RBtn_F6.CheckedChanged, AddressOf RBtn_F6_CheckedChanged
        AddHandler RBtn_SC3.CheckedChanged, AddressOf RBtn_SC3_CheckedChanged
        AddHandler RBtn_SC4.CheckedChanged, AddressOf RBtn_SC4_CheckedChanged
        AddHandler RBtn_SC6.CheckedChanged, AddressOf RBtn_SC6_CheckedChanged
        AddHandler RBtn_SC5.CheckedChanged, AddressOf RBtn_SC5_CheckedChanged
        AddHandler RBtn_SSC6.CheckedChanged, AddressOf RBtn_SSC6_CheckedChanged
        AddHandler RBtn_SSC5.CheckedChanged, AddressOf RBtn_SSC5_CheckedChanged
        AddHandler RBtn_SSC3.CheckedChanged, AddressOf RBtn_SSC3_CheckedChanged
        AddHandler RBtn_SSC4.CheckedChanged, AddressOf RBtn_SSC4_CheckedChanged
    End Sub

    ''' <summary>
    ''' Runs once when the form loads. The order matters: the connection must be opened before the
    ''' header query and ShowData, and closed at the end. An exception skips the remaining steps and is
    ''' shown to the user in a message; the connection is closed in either case.
    ''' </summary>
    Private Sub PopTax_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim DtTax As DataTable
        Dim rs As DataRow()
        Dim RsPrint As DataTable
        Dim i As Integer
        Try

            ' Connect CenterX DB 
            ' Search List Data
            Call ConnectDbCenter(DbCenter)


            ' Asks for the header rows of report 10, and the Select below filters them again on
            ' rptNo and FldName.
            DtTax = (New Report_DBAccess).GetFromReportHeaderTax(10)

            rs = DtTax.Select("rptNo = 10 And FldName = 'Label'") 'Label
            ' Every one of the sixteen labels gets the same HeaderName, and each row overwrites
            ' the last. With rows "A" then "B", all labels end up showing "B". With no matching
            ' rows, the labels keep their designer text.
            For i = 0 To rs.Length - 1


                _LabDescTax_0.Text = rs(i)!HeaderName : _LabDescTax_1.Text = rs(i)!HeaderName : _LabDescTax_2.Text = rs(i)!HeaderName : _LabDescTax_3.Text = rs(i)!HeaderName : _LabDescTax_4.Text = rs(i)!HeaderName : _LabDescTax_5.Text = rs(i)!HeaderName
                _LabDescTax_6.Text = rs(i)!HeaderName : _LabDescTax_7.Text = rs(i)!HeaderName : _LabDescTax_8.Text = rs(i)!HeaderName : _LabDescTax_9.Text = rs(i)!HeaderName : _LabDescTax_10.Text = rs(i)!HeaderName : _LabDescTax_11.Text = rs(i)!HeaderName
                _LabDescTax_12.Text = rs(i)!HeaderName : _LabDescTax_13.Text = rs(i)!HeaderName : _LabDescTax_14.Text = rs(i)!HeaderName : _LabDescTax_15.Text = rs(i)!HeaderName

            Next
            'Set Button Click Type Month
            Call ShowData("M", mCnRepCenter)

            'By department Class(by Faculty)
            RsPrint = (New DBServiceSrv.PopTaxReportDBAccess).PopMonthTaxPrintByDepartmentClass(mCnName, mCnRepCenter)

            If (RsPrint.Rows.Count > 0) Then

            End If
            ' The header table is only needed for the labels, so it is released before the
            ' connection closes.
            DtTax.Dispose()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            'Close Connect 
            DisConnectDbCenter(DbCenter)
        End Try

    End Sub

    ''' <summary>
    ''' Closing the form runs the Dispose override, which disposes the components container.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Called from the load handler with "M" for the month view and the report connection name,
    ''' before the per-department table is read, and by the radio buttons for one year row. Clears
    ''' the cells of the rows it fills, all rows or only pRow, and writes each figure of kind pKind
    ''' into the cell of its row and column.
    ''' </summary>
    Private Sub ShowData(ByVal pKind As String, ByVal pCnRepCenter As String, Optional ByVal pRow As ReportRow = 0)
        Dim DtData As DataTable = (New DBServiceSrv.PopTaxReportDBAccess).PopMonthTaxByKind(pKind, mCnName, pCnRepCenter)
        Dim r As ReportRow
        Dim c As ReportColumn

        For r = ReportRow.Row1 To ReportRow.Row8
            If pRow = 0 OrElse r = pRow Then
                For c = ReportColumn.Column1 To ReportColumn.Column16
                    GetCell(r, c).Text = ""
                Next
            End If
        Next
        For Each dr As DataRow In DtData.Rows
            If pRow = 0 OrElse dr!RowNo = pRow Then GetCell(dr!RowNo, dr!ColNo).Text = dr!Amount
        Next
    End Sub

    ''' <summary>
    ''' The grid's text box at a row and column; its suffix is the column less one.
    ''' </summary>
    Private Function GetCell(ByVal pRow As ReportRow, ByVal pColumn As ReportColumn) As TextBox
        Return Controls("Txt" & Split("FY0405 FY0506 FY0607 FY0708 FY0809 CY910 Total Rebate")(pRow - 1) & "_" & (pColumn - 1))
    End Function

    ''' <summary>
    ''' Writes into the Total row the sum of the six year rows in one column; a blank or a non-number
    ''' counts as 0.
    ''' </summary>
    Private Sub SumColumn(ByVal pColumn As ReportColumn)
        Dim total As Double
        Dim r As ReportRow

        For r = ReportRow.Row1 To ReportRow.Row6
            total += Val(GetCell(r, pColumn).Text)
        Next
        GetCell(ReportRow.Row7, pColumn).Text = total
    End Sub

    Private Sub TxtFY0607_2_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column3)
    End Sub

    Private Sub TxtFY0607_0_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column1)
    End Sub

    Private Sub TxtFY0708_2_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column3)
    End Sub

    Private Sub TxtFY0708_0_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column1)
    End Sub

    Private Sub TxtFY0809_2_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column3)
    End Sub

    Private Sub TxtFY0405_2_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column3)
    End Sub

    Private Sub TxtFY0405_0_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column1)
    End Sub

    Private Sub TxtFY0506_2_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column3)
    End Sub

    Private Sub TxtFY0506_0_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column1)
    End Sub

    Private Sub TxtCY910_2_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column3)
    End Sub

    Private Sub TxtCY910_1_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column2)
    End Sub

    Private Sub TxtCY910_0_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column1)
    End Sub

    Private Sub TxtFY0809_0_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        SumColumn(ReportColumn.Column1)
    End Sub

    Private Sub RBtn_M1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_M1.Checked Then ShowData("M", mCnRepCenter, ReportRow.Row1)
    End Sub

    Private Sub RBtn_M2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_M2.Checked Then ShowData("M", mCnRepCenter, ReportRow.Row2)
    End Sub

    Private Sub RBtn_M3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_M3.Checked Then ShowData("M", mCnRepCenter, ReportRow.Row3)
    End Sub

    Private Sub RBtn_M4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_M4.Checked Then ShowData("M", mCnRepCenter, ReportRow.Row4)
    End Sub

    Private Sub RBtn_M5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_M5.Checked Then ShowData("M", mCnRepCenter, ReportRow.Row5)
    End Sub

    Private Sub RBtn_M6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_M6.Checked Then ShowData("M", mCnRepCenter, ReportRow.Row6)
    End Sub

    Private Sub RBtn_F1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_F1.Checked Then ShowData("F", mCnRepCenter, ReportRow.Row1)
    End Sub

    Private Sub RBtn_F2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_F2.Checked Then ShowData("F", mCnRepCenter, ReportRow.Row2)
    End Sub

    Private Sub RBtn_F3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_F3.Checked Then ShowData("F", mCnRepCenter, ReportRow.Row3)
    End Sub

    Private Sub RBtn_F4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_F4.Checked Then ShowData("F", mCnRepCenter, ReportRow.Row4)
    End Sub

    Private Sub RBtn_F5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_F5.Checked Then ShowData("F", mCnRepCenter, ReportRow.Row5)
    End Sub

    Private Sub RBtn_F6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_F6.Checked Then ShowData("F", mCnRepCenter, ReportRow.Row6)
    End Sub

    Private Sub RBtn_SC1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SC1.Checked Then ShowData("SC", mCnRepCenter, ReportRow.Row1)
    End Sub

    Private Sub RBtn_SC2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SC2.Checked Then ShowData("SC", mCnRepCenter, ReportRow.Row2)
    End Sub

    Private Sub RBtn_SC3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SC3.Checked Then ShowData("SC", mCnRepCenter, ReportRow.Row3)
    End Sub

    Private Sub RBtn_SC4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SC4.Checked Then ShowData("SC", mCnRepCenter, ReportRow.Row4)
    End Sub

    Private Sub RBtn_SC5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SC5.Checked Then ShowData("SC", mCnRepCenter, ReportRow.Row5)
    End Sub

    Private Sub RBtn_SC6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SC6.Checked Then ShowData("SC", mCnRepCenter, ReportRow.Row6)
    End Sub

    Private Sub RBtn_SSC1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SSC1.Checked Then ShowData("SSC", mCnRepCenter, ReportRow.Row1)
    End Sub

    Private Sub RBtn_SSC2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SSC2.Checked Then ShowData("SSC", mCnRepCenter, ReportRow.Row2)
    End Sub

    Private Sub RBtn_SSC3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SSC3.Checked Then ShowData("SSC", mCnRepCenter, ReportRow.Row3)
    End Sub

    Private Sub RBtn_SSC4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SSC4.Checked Then ShowData("SSC", mCnRepCenter, ReportRow.Row4)
    End Sub

    Private Sub RBtn_SSC5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SSC5.Checked Then ShowData("SSC", mCnRepCenter, ReportRow.Row5)
    End Sub

    Private Sub RBtn_SSC6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        If RBtn_SSC6.Checked Then ShowData("SSC", mCnRepCenter, ReportRow.Row6)
    End Sub

    ''' <summary>
    ''' Asks for a .csv file, which Excel opens, and writes the grid there; Cancel writes nothing.
    ''' </summary>
    Private Sub btn_ExprtExcell_Click(ByVal sender As Object, ByVal e As EventArgs)
        SaveFileDialog1.Filter = "CSV files (*.csv)|*.csv"
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            mFileName = SaveFileDialog1.FileName
            ExportGrid(mFileName)
        End If
    End Sub

    ''' <summary>
    ''' Writes the grid as shown to pFileName as CSV: a line of the column captions after an empty
    ''' cell, then each row's caption and cells, every field in double quotes.
    ''' </summary>
    Friend Sub ExportGrid(ByVal pFileName As String)
        Dim rowCaptions() As Label = {Label1, Label2, Label3, Label4, Label5, Label6, Label7, Label8}
        Dim csv As New System.Text.StringBuilder
        Dim fields As New List(Of String)
        Dim r As ReportRow
        Dim c As ReportColumn

        For r = 0 To ReportRow.Row8
            fields.Clear()
            fields.Add(If(r = 0, "", rowCaptions(r - 1).Text))
            For c = ReportColumn.Column1 To ReportColumn.Column16
                fields.Add(If(r = 0, Controls("_LabDescTax_" & (c - 1)).Text, GetCell(r, c).Text))
            Next
            csv.AppendLine(String.Join(",", fields.Select(Function(f) """" & f.Replace("""", """""") & """")))
        Next
        IO.File.WriteAllText(pFileName, csv.ToString(), System.Text.Encoding.UTF8)
    End Sub

End Class
