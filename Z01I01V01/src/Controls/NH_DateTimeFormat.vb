Namespace Controls

    ''' <summary>Date layout of an EditDate (its DateFormat).</summary>
    Public Enum NH_DateTimeFormat
        yyyyMMdd = 0
        yyyy年MM月dd日
        YYYYMMDD_BLANK_SPLIT
        YearMonthDay
        YMD
        EditYMD
        Simple1
        DateTimeYF
        Date5
        DateFormat
        [Date]
    End Enum

End Namespace
