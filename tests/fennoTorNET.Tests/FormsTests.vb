<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, as the assembly attribute sets, because they share My.MyProject's
''' default forms and the settings file in the program folder.
''' </summary>
Public Class FormsTests
    <Fact>
    Public Sub StartShowsTodaysDates()
        Dim main As New frmMain
        main.Show()
        ' Show raises Load, which has already filled lbView; only the start is compared because
        ' the lunar part changes with the day.
        Assert.StartsWith("Dương lịch: " & Format(Now, "dd/MM/yyyy") & vbNewLine & "Âm lịch: (", main.lbView.Text)
        main.Close()
    End Sub

    <Fact>
    Public Sub HideThenDoubleClickOnBadgeRestoresMainWindow()
        ' Default instances are needed because HideCalendar shows the default frmHide, not one of
        ' the test's making.
        Dim forms = Global.fennoTor.NET.My.MyProject.Forms
        Dim main = forms.frmMain
        main.Show()
        main.HideCalendar()
        Dim badge = forms.frmHide
        Assert.False(main.Visible)
        ' A bordered window under Mono stays a few pixels wider than 20, for its caption.
        Assert.InRange(main.Width, 20, 29)
        Assert.Equal(30, main.Height)
        Assert.True(badge.Visible)
        Assert.Same(main.CM1, badge.ContextMenuStrip)
        Dim ticks As Integer = 0
        AddHandler badge.Timer1.Tick, Sub() ticks += 1
        ' OnMouseDoubleClick is protected, so reflection raises a left double click at 5,5 as the
        ' mouse would.
        GetType(Form).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(badge, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Dim until As Date = Now.AddSeconds(10)
        ' Pumps messages so Timer1 can tick until the badge disposes itself, giving up after ten
        ' seconds.
        Do While Not badge.IsDisposed AndAlso Now < until
            Application.DoEvents()
        Loop
        Assert.True(badge.IsDisposed)
        ' Exactly ten ticks run before the badge is gone, and the window ends at full size, again
        ' with Mono's border allowance.
        Assert.Equal(10, ticks)
        Assert.True(main.Visible)
        Assert.InRange(main.Width, 320, 329)
        Assert.Equal(380, main.Height)
        main.Close()
    End Sub

    <Fact>
    Public Sub MainWindowKeepsItsPlaceInSettingsFile()
        Dim config As String = IO.Path.Combine(Application.StartupPath, "telbeZa_Calendar.tconfig")
        IO.File.Delete(config)
        Dim first As New frmMain
        first.Show()
        first.Location = New Point(123, 45)
        ' Closing writes 123 and 45 through FormClosing; Load of the second window reads them
        ' back.
        first.Close()
        Dim second As New frmMain
        second.Show()
        Assert.Equal(New Point(123, 45), second.Location)
        second.Close()
        ' tINI.New's title line stays first, in the UTF-16 file it wrote.
        Dim lines() As String = IO.File.ReadAllLines(config, Text.Encoding.Unicode)
        Assert.StartsWith("Tập tin cấu hình", lines(0))
        Assert.Equal({"[frmMain]", "Left=123", "Top=45"}, lines.Skip(1))
    End Sub

    <Fact>
    Public Sub DaysBetweenTwoDates()
        Dim view As New frmView
        view.Show()
        ' Picking a day keeps each picker's time of day; "Từ" is made after "Đến", so its time is later.
        view.DTP1.Value = New Date(2026, 3, 1, 10, 0, 1)
        view.DTP2.Value = New Date(2026, 3, 3, 10, 0, 0)
        view.btTim.PerformClick()
        ' The span is one second short of two days, yet the answer is 2.
        Assert.EndsWith("là 2 ngày.", view.txKC.Text)
        view.DTP1.Value = New Date(2026, 3, 3, 10, 0, 1)
        view.DTP2.Value = New Date(2026, 3, 1, 10, 0, 0)
        view.btTim.PerformClick()
        Assert.EndsWith("là -2 ngày.", view.txKC.Text)
        view.Close()
    End Sub

    <Fact>
    Public Sub AboutBoxShowsAssemblyInformation()
        Dim about As New frmAbout
        about.Show()
        Assert.Equal("Thông tin về telbeZa Calendar", about.Text)
        Assert.Equal("Phiên bản 1.0.0.0", about.LabelVersion.Text)
        about.Close()
    End Sub
End Class
