''' <summary>
''' Starts the program on its main window, the tax rebate report screen.
''' </summary>
Public Module Program
    Public Sub Main()
        Application.Run(New RebateReportForm)
    End Sub
End Module
