''' <summary>
''' Runs the calendar's main window and keeps its screen position in a settings file beside the
''' executable: Load reads Left and Top, falling back to the current values, and FormClosing writes
''' them back. At load the label gets today's solar and lunar text, which frmView builds in fView
''' and leaves in strView2. A left click on the tray icon switches between shown and hidden; hiding
''' shrinks the window and shows frmHide, and showing turns on frmHide's Timer1. The quotes item
''' opens frmAdd as a dialog only when modConnect.bExist reports the database file.
''' </summary>
Public Class frmMain
    Dim strConfig As String = Application.StartupPath & "\telbeZa_Calendar.tconfig"

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The settings file is made, with its title line, on the first start.
        Dim ini As New tINI(strConfig, Not My.Computer.FileSystem.FileExists(strConfig))
        Me.Left = ini.GetInteger("frmMain", "Left", Me.Left)
        Me.Top = ini.GetInteger("frmMain", "Top", Me.Top)
        frmView.fView(Now.Day, Now.Month, Now.Year)
        lbView.Text = frmView.strView2
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' False here, so the file is not made again and the title line from the first start stays
        ' at its top.
        Dim ini As New tINI(strConfig, False)
        ini.WriteInteger("frmMain", "Left", Me.Left)
        ini.WriteInteger("frmMain", "Top", Me.Top)
        noICON.Visible = False
    End Sub

    ''' <summary>
    ''' Shrinks the calendar to 20 by 30 and hides it; frmHide takes its place until a double click
    ''' grows it back.
    ''' </summary>
    Public Sub HideCalendar()
        ' Tests expect this small size while hidden and about 320 by 380 once a double click on
        ' frmHide has grown it back.
        Me.Width = 20
        Me.Height = 30
        Me.Visible = False
        noICON.Text = "Click để hiện lịch » telbeZa Calendar"
        frmHide.Show()
    End Sub

    Private Sub noICON_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles noICON.MouseClick
        If e.Button <> MouseButtons.Left Then Exit Sub
        If Me.Visible Then
            HideCalendar()
        Else
            Me.Visible = True
            noICON.Text = "Click để ẩn lịch » telbeZa Calendar"
            frmHide.Timer1.Enabled = True
        End If
    End Sub

    Private Sub mnuView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuView.Click
        frmView.Show()
    End Sub

    Private Sub mnuDanhNgon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDanhNgon.Click
        If modConnect.bExist() Then
            frmAdd.ShowDialog()
        Else
            MsgBox("Không tìm thấy tập tin dữ liệu telbeZa_Calendar_data.mdb!", MsgBoxStyle.Exclamation, "Thông báo!")
        End If
    End Sub

    Private Sub mnuOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOption.Click
        frmOption.Show()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.Show()
    End Sub

    Private Sub mnuHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHide.Click
        HideCalendar()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
End Class
