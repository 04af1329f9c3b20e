''' <summary>
''' A small window that takes frmMain's place. It opens at frmMain's position with frmMain's opacity
''' and context menu, and it can be dragged with the left mouse button. A double-click brings
''' frmMain back at this window's position. Dragging works through fields set on mouse-down and read
''' on mouse-move. Timer1 animates the restore by growing frmMain on each tick, and it closes this
''' form once frmMain is wide enough.
''' </summary>
Public Class frmHide
    Public MousePosAtMouseDown As Point
    Public LocationAtMouseDown As Point
    Public isMouseDown As Boolean = False

    Sub LucMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            isMouseDown = False
        End If
    End Sub
    ''' <summary>
    ''' isMouseDown is set for any button, but the start points are recorded only for the left one;
    ''' LucMouseMove also requires the left button, so other buttons never move the form.
    ''' </summary>
    Sub LucMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            MousePosAtMouseDown = Control.MousePosition
            LocationAtMouseDown = Me.Location
        End If
        isMouseDown = True
    End Sub
    Sub LucMouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
        If isMouseDown = True And e.Button = MouseButtons.Left Then
            ' The form moves by the mouse's screen offset since mouse-down: a form starting at
            ' (50, 50), with the mouse going from (100, 100) to (130, 90), lands at (80, 40).
            Me.Location = Control.MousePosition - MousePosAtMouseDown + LocationAtMouseDown
        End If
    End Sub

    Private Sub frmHide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = New Point(frmMain.Left, frmMain.Top)
        Me.Opacity = frmMain.Opacity
        Me.ContextMenuStrip = frmMain.CM1
    End Sub

    ''' <summary>
    ''' frmMain is shown at this form's current position, so a drag carries over to it, before the
    ''' growth animation starts.
    ''' </summary>
    Private Sub frmHide_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDoubleClick
        frmMain.Visible = True
        frmMain.Top = Me.Top
        frmMain.Left = Me.Left
        frmMain.noICON.Text = "Click để ẩn lịch » telbeZa Calendar"
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' frmMain grows 30 wide and 35 high per tick until its width reaches at least 320; from a
    ''' width of 200 that takes four ticks (230, 260, 290, 320).
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        frmMain.Width += 30
        frmMain.Height += 35
        If frmMain.Width >= 320 Then
            Me.Width = 320
            Me.Height = 380
            Timer1.Enabled = False
            Me.Close()
        End If
    End Sub

    Private Sub frmHide_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        LucMouseDown(Me, e)
    End Sub

    Private Sub frmHide_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LucMouseMove(Me, e)
    End Sub

    Private Sub frmHide_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        LucMouseUp(Me, e)
    End Sub
End Class
