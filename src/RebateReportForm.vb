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
    ''' header query and ShowData, and closed at the end. Any exception is caught below, so the form
    ''' still opens, but the remaining steps, including DisConnectDbCenter, are skipped.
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
            'Close Connect 
            DisConnectDbCenter(DbCenter)

        Catch ex As Exception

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
    ''' before the per-department table is read.
    ''' </summary>
    Private Sub ShowData(ByVal pKind As String, ByVal pCnRepCenter As String)

    End Sub

End Class
