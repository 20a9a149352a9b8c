Partial Friend NotInheritable Class RebateForm
    ''' <summary>
    ''' Six private Integer fields; like any Integer field, each holds zero until code assigns it.
    ''' </summary>
    Private m_Value1 As Integer
    Private m_Value2 As Integer
    Private m_Value3 As Integer
    Private m_Value4 As Integer
    Private m_Value5 As Integer
    Private m_Value6 As Integer

    ''' <summary>
    ''' Each member is one more than the one before, so the values run 1 to 16. Since no member is
    ''' 0, an unset ReportColumn variable matches no column.
    ''' </summary>
    Public Enum ReportColumn
        Column1 = 1
        Column2 = Column1 + 1
        Column3 = Column2 + 1
        Column4 = Column3 + 1
        Column5 = Column4 + 1
        Column6 = Column5 + 1
        Column7 = Column6 + 1
        Column8 = Column7 + 1
        Column9 = Column8 + 1
        Column10 = Column9 + 1
        Column11 = Column10 + 1
        Column12 = Column11 + 1
        Column13 = Column12 + 1
        Column14 = Column13 + 1
        Column15 = Column14 + 1
        Column16 = Column15 + 1

    End Enum

    ''' <summary>
    ''' Uses the same chained numbering as ReportColumn, from Section1 = 1 to Section8 = 8. Being
    ''' Private, it can be used only inside RebateForm.
    ''' </summary>
    Private Enum ReportSection
        Section1 = 1
        Section2 = Section1 + 1
        Section3 = Section2 + 1
        Section4 = Section3 + 1
        Section5 = Section4 + 1
        Section6 = Section5 + 1
        Section7 = Section6 + 1
        Section8 = Section7 + 1
    End Enum

End Class
