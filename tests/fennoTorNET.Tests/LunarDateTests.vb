''' <summary>
''' Checks mLunarDate's conversion on known dates at UTC+7, through GetAllLunarInfo and through the
''' text frmView.fView puts in strView. 17 February 2026 is the first day of Bính Ngọ, in a 30-day
''' month shown as đủ; 22 March 2023 opens the leap second month of 29 days, shown as thiếu, while
''' 20 March is still the ordinary second month. On 21 January 1985 the zone alone decides the
''' month: first day of month 1 of 1985 at UTC+7, of month 12 of 1984 at UTC+8.
''' </summary>
Public Class LunarDateTests
    <Fact>
    Public Sub DateScreenShowsLunarFacts()
        Dim view As New frmView
        view.fView(17, 2, 2026)
        Dim lines() As String = view.strView.Split({vbNewLine}, StringSplitOptions.None)
        Assert.Contains("Âm lịch: (1/1/2026)", lines)
        Assert.Contains("Ngày 1, tháng giêng (đủ), năm Bính Ngọ", lines)
        Assert.Contains("Giờ: Canh Tý", lines)
        Assert.Contains("Ngày: Nhâm Tuất", lines)
        Assert.Contains("Tháng: Canh Dần", lines)
        Assert.Contains("Năm: Bính Ngọ", lines)
        Assert.Contains("Tiết khí: Lập xuân", lines)
        view.Dispose()
    End Sub

    <Fact>
    Public Sub LeapMonthKeepsNumberOfMonthBefore()
        Dim info = mLunarDate.GetAllLunarInfo(22, 3, 2023, 7)
        Assert.Equal({1, 2, 2023}, {info.fdLunarDate.fdDay, info.fdLunarDate.fdMonth, info.fdLunarDate.fdYear})
        Assert.Equal("Tháng Hai nhuận", info.sVMonthName)
        Assert.Equal("Quý Mão", info.sYearCanChi)
        Assert.Equal("Kỷ Mão", info.sDayCanChi)
        Assert.Equal("Xuân phân", info.sTietKhi)
        ' The month before the leap month is the ordinary one.
        Assert.Equal("Tháng Hai", mLunarDate.GetAllLunarInfo(20, 3, 2023, 7).sVMonthName)
    End Sub

    <Fact>
    Public Sub TimeZoneMovesTheNewMoonDay()
        Dim vietnam = mLunarDate.GetAllLunarInfo(21, 1, 1985, 7).fdLunarDate
        Dim china = mLunarDate.GetAllLunarInfo(21, 1, 1985, 8).fdLunarDate
        Assert.Equal({1, 1, 1985}, {vietnam.fdDay, vietnam.fdMonth, vietnam.fdYear})
        Assert.Equal({1, 12, 1984}, {china.fdDay, china.fdMonth, china.fdYear})
    End Sub

    <Fact>
    Public Sub MonthLengthIsDaysToNextNewMoon()
        Assert.Equal(30, mLunarDate.GetAllLunarInfo(17, 2, 2026, 7).dMonthLenght)
        Assert.Equal(29, mLunarDate.GetAllLunarInfo(22, 3, 2023, 7).dMonthLenght)
        Dim view As New frmView
        view.fView(22, 3, 2023)
        Assert.Contains("tháng hai nhuận (thiếu)", view.strView)
        view.Dispose()
    End Sub

    <Fact>
    Public Sub JanuaryDateBelongsToLunarYearBefore()
        ' Month 11 began 24 days earlier, on 8 December 1999, so diff is 0 and the month is 11;
        ' with diff under 4 the year drops from 2000 to 1999.
        Dim info = mLunarDate.GetAllLunarInfo(1, 1, 2000, 7)
        Assert.Equal({25, 11, 1999}, {info.fdLunarDate.fdDay, info.fdLunarDate.fdMonth, info.fdLunarDate.fdYear})
        Assert.Equal("Kỷ Mão", info.sYearCanChi)
        Assert.Equal("Mậu Ngọ", info.sDayCanChi)
        Assert.Equal("Đông chí", info.sTietKhi)
    End Sub
End Class
