''' <summary>
''' Lunar calendar facts for a solar date, worked out astronomically from Julian day numbers, new
''' moons and the sun's longitude, at timeZone hours east of UTC (7 is Vietnam).
''' </summary>
Module mLunarDate
    Public Structure LunarDate
        Public fdDay As Integer
        Public fdMonth As Integer
        Public fdYear As Integer
        Public fdLeap As Boolean
    End Structure

    Public Structure LunarInfo
        Public fdLunarDate As LunarDate
        Public sVMonthName As String
        Public dMonthLenght As Integer
        Public sYearCanChi As String
        Public sMonthCanChi As String
        Public sDayCanChi As String
        Public sHourCanChi As String
        Public sTietKhi As String
    End Structure

    Private ReadOnly sCan() As String = {"Giáp", "Ất", "Bính", "Đinh", "Mậu", "Kỷ", "Canh", "Tân", "Nhâm", "Quý"}
    Private ReadOnly sChi() As String = {"Tý", "Sửu", "Dần", "Mão", "Thìn", "Tỵ", "Ngọ", "Mùi", "Thân", "Dậu", "Tuất", "Hợi"}
    Private ReadOnly sMonthName() As String = {"Tháng Giêng", "Tháng Hai", "Tháng Ba", "Tháng Tư", "Tháng Năm", "Tháng Sáu", "Tháng Bảy", "Tháng Tám", "Tháng Chín", "Tháng Mười", "Tháng Mười Một", "Tháng Chạp"}
    ' The 24 solar terms of 15 degrees each, from the sun's longitude 0 on.
    Private ReadOnly sTerm() As String = {"Xuân phân", "Thanh minh", "Cốc vũ", "Lập hạ", "Tiểu mãn", "Mang chủng", "Hạ chí", "Tiểu thử", "Đại thử", "Lập thu", "Xử thử", "Bạch lộ", "Thu phân", "Hàn lộ", "Sương giáng", "Lập đông", "Tiểu tuyết", "Đại tuyết", "Đông chí", "Tiểu hàn", "Đại hàn", "Lập xuân", "Vũ thủy", "Kinh trập"}
    ' Days in a mean lunar month, and the Julian day of the new moon that starts the count k.
    Private Const dSynodic As Double = 29.530588853
    Private Const dNewMoon0 As Double = 2415021.076998695

    Public Function GetAllLunarInfo(ByVal day As Integer, ByVal month As Integer, ByVal year As Integer, ByVal timeZone As Double) As LunarInfo
        Dim info As New LunarInfo
        Dim jd As Integer = JulianDay(day, month, year)
        Dim k As Integer = Int((jd - dNewMoon0) / dSynodic)
        Dim monthStart As Integer = NewMoonDay(k + 1, timeZone)
        If monthStart > jd Then
            monthStart = NewMoonDay(k, timeZone)
        Else
            k += 1
        End If
        Dim a11 As Integer = LunarMonth11(year, timeZone)
        Dim b11 As Integer = a11
        Dim lunarYear As Integer
        If a11 >= monthStart Then
            lunarYear = year
            a11 = LunarMonth11(year - 1, timeZone)
        Else
            lunarYear = year + 1
            b11 = LunarMonth11(year + 1, timeZone)
        End If
        ' Months counted from month 11; in a year of 13 months the first one without a major
        ' solar term is the leap month and keeps the number of the month before it.
        Dim diff As Integer = Int((monthStart - a11) / 29)
        Dim lunarMonth As Integer = diff + 11
        Dim leap As Boolean = False
        If b11 - a11 > 365 Then
            Dim leapDiff As Integer = LeapMonthOffset(a11, timeZone)
            If diff >= leapDiff Then
                lunarMonth = diff + 10
                leap = (diff = leapDiff)
            End If
        End If
        If lunarMonth > 12 Then lunarMonth -= 12
        If lunarMonth >= 11 And diff < 4 Then lunarYear -= 1

        With info.fdLunarDate
            .fdDay = jd - monthStart + 1
            .fdMonth = lunarMonth
            .fdYear = lunarYear
            .fdLeap = leap
        End With
        info.sVMonthName = sMonthName(lunarMonth - 1) & IIf(leap, " nhuận", "")
        info.dMonthLenght = NewMoonDay(k + 1, timeZone) - monthStart
        info.sYearCanChi = sCan((lunarYear + 6) Mod 10) & " " & sChi((lunarYear + 8) Mod 12)
        info.sMonthCanChi = sCan((lunarYear * 12 + lunarMonth + 3) Mod 10) & " " & sChi((lunarMonth + 1) Mod 12)
        info.sDayCanChi = sCan((jd + 9) Mod 10) & " " & sChi((jd + 1) Mod 12)
        info.sHourCanChi = sCan(((jd - 1) * 2) Mod 10) & " " & sChi(0)
        info.sTietKhi = sTerm(Int(SunAtDayStart(jd, timeZone) / Math.PI * 12))
        Return info
    End Function

    ''' <summary>
    ''' The Julian day number of a date: Gregorian from 15/10/1582, Julian before.
    ''' </summary>
    Public Function JulianDay(ByVal dd As Integer, ByVal mm As Integer, ByVal yy As Integer) As Integer
        Dim a As Integer = (14 - mm) \ 12
        Dim y As Integer = yy + 4800 - a
        Dim m As Integer = mm + 12 * a - 3
        Dim jd As Integer = dd + (153 * m + 2) \ 5 + 365 * y + y \ 4 - y \ 100 + y \ 400 - 32045
        If jd < 2299161 Then jd = dd + (153 * m + 2) \ 5 + 365 * y + y \ 4 - 32083
        Return jd
    End Function

    ''' <summary>
    ''' The Julian date (UTC, with fraction) of the k-th new moon after 1/1/1900.
    ''' </summary>
    Private Function NewMoon(ByVal k As Integer) As Double
        Dim T As Double = k / 1236.85
        Dim T2 As Double = T * T
        Dim T3 As Double = T2 * T
        Dim dr As Double = Math.PI / 180
        Dim Jd1 As Double = 2415020.75933 + 29.53058868 * k + 0.0001178 * T2 - 0.000000155 * T3
        Jd1 += 0.00033 * Math.Sin((166.56 + 132.87 * T - 0.009173 * T2) * dr)
        Dim M As Double = 359.2242 + 29.10535608 * k - 0.0000333 * T2 - 0.00000347 * T3
        Dim Mpr As Double = 306.0253 + 385.81691806 * k + 0.0107306 * T2 + 0.00001236 * T3
        Dim F As Double = 21.2964 + 390.67050646 * k - 0.0016528 * T2 - 0.00000239 * T3
        Dim C1 As Double = (0.1734 - 0.000393 * T) * Math.Sin(M * dr) + 0.0021 * Math.Sin(2 * dr * M)
        C1 = C1 - 0.4068 * Math.Sin(Mpr * dr) + 0.0161 * Math.Sin(dr * 2 * Mpr)
        C1 = C1 - 0.0004 * Math.Sin(dr * 3 * Mpr)
        C1 = C1 + 0.0104 * Math.Sin(dr * 2 * F) - 0.0051 * Math.Sin(dr * (M + Mpr))
        C1 = C1 - 0.0074 * Math.Sin(dr * (M - Mpr)) + 0.0004 * Math.Sin(dr * (2 * F + M))
        C1 = C1 - 0.0004 * Math.Sin(dr * (2 * F - M)) - 0.0006 * Math.Sin(dr * (2 * F + Mpr))
        C1 = C1 + 0.001 * Math.Sin(dr * (2 * F - Mpr)) + 0.0005 * Math.Sin(dr * (2 * Mpr + M))
        ' Delta T, the gap between dynamical and universal time, in days.
        Dim deltat As Double
        If T < -11 Then
            deltat = 0.001 + 0.000839 * T + 0.0002261 * T2 - 0.00000845 * T3 - 0.000000081 * T * T3
        Else
            deltat = -0.000278 + 0.000265 * T + 0.000262 * T2
        End If
        Return Jd1 + C1 - deltat
    End Function

    ''' <summary>
    ''' The sun's longitude in radians, 0 to 2 pi, at Julian date jdn (UTC).
    ''' </summary>
    Private Function SunLongitude(ByVal jdn As Double) As Double
        Dim T As Double = (jdn - 2451545.0) / 36525
        Dim T2 As Double = T * T
        Dim dr As Double = Math.PI / 180
        Dim M As Double = 357.5291 + 35999.0503 * T - 0.0001559 * T2 - 0.00000048 * T * T2
        Dim L0 As Double = 280.46645 + 36000.76983 * T + 0.0003032 * T2
        Dim DL As Double = (1.9146 - 0.004817 * T - 0.000014 * T2) * Math.Sin(dr * M)
        DL = DL + (0.019993 - 0.000101 * T) * Math.Sin(dr * 2 * M) + 0.00029 * Math.Sin(dr * 3 * M)
        Dim L As Double = (L0 + DL) * dr
        Return L - Math.PI * 2 * Int(L / (Math.PI * 2))
    End Function

    ''' <summary>
    ''' The local day on which the k-th new moon falls.
    ''' </summary>
    Private Function NewMoonDay(ByVal k As Integer, ByVal timeZone As Double) As Integer
        Return Int(NewMoon(k) + 0.5 + timeZone / 24)
    End Function

    ''' <summary>
    ''' The sun's longitude in radians at the start (local midnight) of local day dayNumber.
    ''' </summary>
    Private Function SunAtDayStart(ByVal dayNumber As Integer, ByVal timeZone As Double) As Double
        Return SunLongitude(dayNumber - 0.5 - timeZone / 24)
    End Function

    ''' <summary>
    ''' The major solar term, 0 to 11 of 30 degrees each, at the start of local day dayNumber.
    ''' </summary>
    Private Function MajorTerm(ByVal dayNumber As Integer, ByVal timeZone As Double) As Integer
        Return Int(SunAtDayStart(dayNumber, timeZone) / Math.PI * 6)
    End Function

    ''' <summary>
    ''' The first day of lunar month 11, the month that holds the winter solstice, of year yy.
    ''' </summary>
    Private Function LunarMonth11(ByVal yy As Integer, ByVal timeZone As Double) As Integer
        Dim k As Integer = Int((JulianDay(31, 12, yy) - 2415021) / dSynodic)
        Dim nm As Integer = NewMoonDay(k, timeZone)
        ' From 270 degrees on the month starts at or after the solstice, so it is month 12.
        If MajorTerm(nm, timeZone) >= 9 Then nm = NewMoonDay(k - 1, timeZone)
        Return nm
    End Function

    ''' <summary>
    ''' How many months after month 11 (starting on a11) the leap month comes: the first month
    ''' whose major solar term is the same as at its end.
    ''' </summary>
    Private Function LeapMonthOffset(ByVal a11 As Integer, ByVal timeZone As Double) As Integer
        Dim k As Integer = Int((a11 - dNewMoon0) / dSynodic + 0.5)
        Dim i As Integer = 1
        Dim last As Integer
        Dim arc As Integer = MajorTerm(NewMoonDay(k + i, timeZone), timeZone)
        Do
            last = arc
            i += 1
            arc = MajorTerm(NewMoonDay(k + i, timeZone), timeZone)
        Loop While arc <> last And i < 14
        Return i - 1
    End Function
End Module
