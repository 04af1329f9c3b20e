''' <summary>
''' Converts a chosen solar date into Vietnamese lunar-calendar text and, separately, counts the
''' days between two picked dates. Both form load and calendar changes go through fView, which fills
''' the public lunar fields and both strings before the caller copies strView into txView. strView2
''' holds the same data in a more compact layout.
''' </summary>
Public Class frmView
    ''' <summary>
    ''' strView puts blank lines between groups, while strView2 keeps the can-chi names on one line.
    ''' </summary>
    Public strView, strView2 As String
    ''' <summary>
    ''' Lunar day, month and year of the last date passed to fView.
    ''' </summary>
    Public iNgayA, iThangA, iNamA As Integer

    Private Sub MC1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateChanged
        fView(MC1.SelectionRange.Start.Day, MC1.SelectionRange.Start.Month, MC1.SelectionRange.Start.Year)
        txView.Text = strView
    End Sub
    Public Sub fView(ByVal ngay As Integer, ByVal thang As Integer, ByVal nam As Integer)
        ' A bad date or failed lookup raises nothing, so fields may keep values from an earlier
        ' call.
        On Error Resume Next

        Dim ngayDuong As Date = New Date(nam, thang, ngay)
        ' Every lookup in this method repeats the same arguments, so all parts describe one date.
        With mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7)
            Me.iNgayA = .fdLunarDate.fdDay
        End With
        With mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7)
            Me.iThangA = .fdLunarDate.fdMonth
        End With
        With mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7)
            Me.iNamA = .fdLunarDate.fdYear
        End With

        ' Format with "00" pads to two digits, e.g. day 5 becomes "05"; a four-digit year is
        ' unchanged.
        Me.strView = "Dương lịch: " & Format(ngayDuong.Day, "00") & "/" & Format(ngayDuong.Month, "00") & "/" & Format(ngayDuong.Year, "00") & vbNewLine & vbNewLine & "Âm lịch:" & " (" & iNgayA & "/" & iThangA & "/" & iNamA & ")" & vbNewLine & "Ngày " & iNgayA & _
            ", " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sVMonthName.ToLower & " (" & IIf(mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).dMonthLenght > 29, "đủ", "thiếu") & ")" & _
            ", năm " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sYearCanChi & vbNewLine & vbNewLine & "Giờ: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sHourCanChi & vbNewLine & "Ngày: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sDayCanChi & _
            vbNewLine & "Tháng: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sMonthCanChi & vbNewLine & "Năm: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sYearCanChi & vbNewLine & vbNewLine & "Tiết khí: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sTietKhi

        Me.strView2 = "Dương lịch: " & Format(ngayDuong.Day, "00") & "/" & Format(ngayDuong.Month, "00") & "/" & Format(ngayDuong.Year, "00") & vbNewLine & "Âm lịch:" & " (" & iNgayA & "/" & iThangA & "/" & iNamA & ")" & vbNewLine & "Ngày " & iNgayA & _
               ", " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sVMonthName.ToLower & " (" & IIf(mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).dMonthLenght > 29, "đủ", "thiếu") & ")" & _
               ", năm " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sYearCanChi & vbNewLine & "Giờ: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sHourCanChi & ", ngày: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sDayCanChi & _
               ", tháng: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sMonthCanChi & ", năm: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sYearCanChi & vbNewLine & "Tiết khí: " & mLunarDate.GetAllLunarInfo(ngay, thang, nam, 7).sTietKhi
    End Sub

    Private Sub frmView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Shows the calendar's initial selection before any change event fires.
        fView(MC1.SelectionRange.Start.Day, MC1.SelectionRange.Start.Month, MC1.SelectionRange.Start.Year)
        txView.Text = strView
    End Sub

    Private Sub btTim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btTim.Click
        ' DateDiff compares only the date parts, so 10/3 to 1/3 gives -9.
        txKC.Text = "Khoảng cách từ ngày " & DTP1.Value.Day & "/" & DTP1.Value.Month & "/" & DTP1.Value.Year & " đến " & DTP2.Value.Day & "/" & DTP2.Value.Month & "/" & DTP2.Value.Year & " là " & DateDiff("d", DTP1.Value.Date, DTP2.Value.Date) & " ngày."
    End Sub
End Class
