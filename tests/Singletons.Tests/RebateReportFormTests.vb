' Drives the tax rebate report screen against the real central database and checks what its load,
' grid, kind buttons, totals and export produce. Each test's constructor empties the header and
' report tables, the test seeds rows through Exec or AddTax, and ShowForm shows the form so its
' load runs on those rows. Parallel runs are turned off because all tests share and truncate the
' same tables.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The report screen against the central database, one test after another; each test starts from
''' empty tables and puts in the rows it needs.
''' </summary>
Public Class RebateReportFormTests
    Public Sub New()
        ' The report tables are schema-qualified here because Exec's connection string gets no
        ' search path, unlike FillTable's.
        Exec("TRUNCATE ReportHeader, repcenter.PopMonthTaxPrint, repcenter.PopMonthTax")
    End Sub

    ''' <summary>
    ''' Runs pSql on the central database with pValues as the parameters @p0, @p1, ...
    ''' </summary>
    Private Shared Sub Exec(ByVal pSql As String, ByVal ParamArray pValues() As Object)
        Using cn As New NpgsqlConnection(ConfigurationManager.ConnectionStrings(mCnName).ConnectionString), cmd As New NpgsqlCommand(pSql, cn)
            For i = 0 To pValues.Length - 1
                ' The i-th value becomes parameter pi, so the first value fills @p0.
                cmd.Parameters.AddWithValue("p" & i, pValues(i))
            Next
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub AddTax(ByVal pKind As String, ByVal pRow As Integer, ByVal pColumn As Integer, ByVal pAmount As Integer)
        ' Positional insert: kind, row, column, amount.
        Exec("INSERT INTO repcenter.PopMonthTax VALUES (@p0, @p1, @p2, @p3)", pKind, pRow, pColumn, pAmount)
    End Sub

    Private Shared Function ShowForm() As RebateReportForm
        Dim form As New RebateReportForm
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub CloseClosesTheScreen()
        Dim form = ShowForm()
        form.cmdClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadWritesTheLastHeaderOfReport10OnEveryLabel()
        For Each header In {({10, "Label", "A"}), ({10, "Label", "B"}), ({10, "Other", "X"}), ({11, "Label", "Y"})}
            ' Each array is passed as the whole ParamArray, so its items fill @p0 to @p2.
            Exec("INSERT INTO ReportHeader VALUES (@p0, @p1, @p2)", header)
        Next
        Exec("INSERT INTO repcenter.PopMonthTaxPrint VALUES (@p0, 5), (@p1, 3), (@p1, 4)", "Science", "Arts")
        Using form = ShowForm()
            For c = 0 To 15
                ' All 16 labels show B: the later Label row of report 10 wins, and the Other field
                ' and report 11 leave no trace.
                Assert.Equal("B", form.Controls("_LabDescTax_" & c).Text)
            Next
            Assert.Equal(ConnectionState.Closed, DbCenter.State)
        End Using
    End Sub

    <Fact>
    Public Sub LoadFailureIsShownAndClosesTheConnection()
        ' The NULL header text is what makes the load fail.
        Exec("INSERT INTO ReportHeader VALUES (@p0, @p1, NULL)", 10, "Label")
        Dim message As Form = Nothing
        ' Polls every 100 ms for any open form other than the report screen, meaning the error
        ' message, and closes it so the modal message cannot block the test.
        Using closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler closer.Tick, Sub()
                                        message = Application.OpenForms.OfType(Of Form).FirstOrDefault(Function(f) TypeOf f IsNot RebateReportForm)
                                        If message IsNot Nothing Then closer.Stop() : message.Close()
                                    End Sub
            Using form = ShowForm()
                Assert.NotNull(message)
                Assert.Equal(ConnectionState.Closed, DbCenter.State)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub LoadWithoutReport10KeepsTheDesignerCaptions()
        Exec("INSERT INTO ReportHeader VALUES (@p0, @p1, @p2)", 11, "Label", "Y")
        Using form = ShowForm()
            Assert.True(form.Visible)
            Assert.Equal("1", form._LabDescTax_0.Text)
            Assert.Equal("16", form._LabDescTax_15.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MonthViewFillsTheGridAndTheTotals()
        ' Row r, column c lands in the row's box c-1: row 6, column 16 gives TxtCY910_15. Kind F
        ' stays hidden, and column 1's total is 10 + 20 = 30.
        AddTax("M", 1, 1, 10) : AddTax("M", 2, 1, 20) : AddTax("M", 6, 16, 616) : AddTax("M", 8, 5, 85)
        AddTax("F", 1, 1, 999)
        Using form = ShowForm()
            Assert.Equal("10", form.TxtFY0405_0.Text)
            Assert.Equal("616", form.TxtCY910_15.Text)
            Assert.Equal("85", form.TxtRebate_4.Text)
            Assert.Equal("30", form.TxtTotal_0.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckingAKindSwapsThatYearRowAlone()
        AddTax("M", 3, 1, 3) : AddTax("M", 3, 2, 33) : AddTax("M", 1, 1, 10)
        AddTax("F", 3, 1, 7) : AddTax("F", 1, 1, 999)
        Using form = ShowForm()
            ' Only row 3 switches to kind F: column 2 has no F row and goes blank, row 1 keeps M's
            ' 10, so the total is 10 + 7.
            form.RBtn_F3.Checked = True
            Assert.Equal("7", form.TxtFY0607_0.Text)
            Assert.Equal("", form.TxtFY0607_1.Text)
            Assert.Equal("10", form.TxtFY0405_0.Text)
            Assert.Equal("17", form.TxtTotal_0.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TypingIntoTheFirstColumnsKeepsTheTotals()
        AddTax("M", 6, 3, 5)
        Using form = ShowForm()
            form.TxtFY0405_2.Text = "40"
            Assert.Equal("45", form.TxtTotal_2.Text)
            ' Text that is not a number counts as nothing, leaving the total at row 6's 5.
            form.TxtFY0405_2.Text = "forty"
            Assert.Equal("5", form.TxtTotal_2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridAsShown()
        ' The quotes in the header test that the export doubles them.
        Exec("INSERT INTO ReportHeader VALUES (@p0, @p1, @p2)", 10, "Label", "Tax ""A""")
        AddTax("M", 1, 1, 10) : AddTax("M", 8, 16, 816)
        Dim file = IO.Path.GetTempFileName()
        Using form = ShowForm()
            form.ExportGrid(file)
        End Using
        Dim lines = IO.File.ReadAllLines(file)
        Dim blanks = String.Concat(Enumerable.Repeat(",""""", 15))
        ' Nine lines: the header line, then eight grid rows from 2004-05 down to Total and Rebate.
        Assert.Equal(9, lines.Length)
        Assert.Equal("""""" & String.Concat(Enumerable.Repeat(",""Tax """"A""""""", 16)), lines(0))
        Assert.Equal("""2004-05"",""10""" & blanks, lines(1))
        Assert.Equal("""Total"",""10""" & blanks, lines(7))
        Assert.Equal("""Rebate""" & blanks & ",""816""", lines(8))
    End Sub
End Class
