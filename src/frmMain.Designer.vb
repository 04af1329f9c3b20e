<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.CM1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDanhNgon = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOption = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHide = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.noICON = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.lbView = New System.Windows.Forms.Label
        Me.CM1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CM1
        '
        Me.CM1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuView, Me.mnuDanhNgon, Me.mnuOption, Me.mnuAbout, Me.ToolStripSeparator1, Me.mnuHide, Me.mnuExit})
        Me.CM1.Name = "CM1"
        Me.CM1.Size = New System.Drawing.Size(153, 142)
        '
        'mnuView
        '
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(152, 22)
        Me.mnuView.Text = "Xem ngày"
        '
        'mnuDanhNgon
        '
        Me.mnuDanhNgon.Name = "mnuDanhNgon"
        Me.mnuDanhNgon.Size = New System.Drawing.Size(152, 22)
        Me.mnuDanhNgon.Text = "Danh ngôn"
        '
        'mnuOption
        '
        Me.mnuOption.Name = "mnuOption"
        Me.mnuOption.Size = New System.Drawing.Size(152, 22)
        Me.mnuOption.Text = "Cài đặt"
        '
        'mnuAbout
        '
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(152, 22)
        Me.mnuAbout.Text = "Thông tin"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'mnuHide
        '
        Me.mnuHide.Name = "mnuHide"
        Me.mnuHide.Size = New System.Drawing.Size(152, 22)
        Me.mnuHide.Text = "Ẩn lịch"
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(152, 22)
        Me.mnuExit.Text = "Thoát"
        '
        'noICON
        '
        Me.noICON.ContextMenuStrip = Me.CM1
        Me.noICON.Icon = CType(resources.GetObject("noICON.Icon"), System.Drawing.Icon)
        Me.noICON.Text = "Click để ẩn lịch » telbeZa Calendar"
        Me.noICON.Visible = True
        '
        'lbView
        '
        Me.lbView.BackColor = System.Drawing.Color.Transparent
        Me.lbView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbView.Location = New System.Drawing.Point(0, 0)
        Me.lbView.Name = "lbView"
        Me.lbView.Padding = New System.Windows.Forms.Padding(6)
        Me.lbView.Size = New System.Drawing.Size(314, 358)
        Me.lbView.TabIndex = 0
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(314, 358)
        Me.ContextMenuStrip = Me.CM1
        Me.Controls.Add(Me.lbView)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "telbeZa Calendar"
        Me.CM1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CM1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDanhNgon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents noICON As System.Windows.Forms.NotifyIcon
    Friend WithEvents lbView As System.Windows.Forms.Label
End Class
