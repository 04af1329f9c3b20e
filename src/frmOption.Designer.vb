<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdHNNone = New System.Windows.Forms.RadioButton
        Me.rdHNZoom = New System.Windows.Forms.RadioButton
        Me.rhHNStretch = New System.Windows.Forms.RadioButton
        Me.rdHNCenter = New System.Windows.Forms.RadioButton
        Me.rdHNTile = New System.Windows.Forms.RadioButton
        Me.btChonHinhNen = New System.Windows.Forms.Button
        Me.btChonMauNen = New System.Windows.Forms.Button
        Me.rdHinhNen = New System.Windows.Forms.RadioButton
        Me.rdMauNen = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.pHinhNen = New System.Windows.Forms.PictureBox
        Me.pMauNen = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.pHinhNen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pMauNen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(529, 379)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.btChonHinhNen)
        Me.TabPage1.Controls.Add(Me.pHinhNen)
        Me.TabPage1.Controls.Add(Me.btChonMauNen)
        Me.TabPage1.Controls.Add(Me.pMauNen)
        Me.TabPage1.Controls.Add(Me.rdHinhNen)
        Me.TabPage1.Controls.Add(Me.rdMauNen)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(521, 353)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Hình nền"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdHNNone)
        Me.GroupBox1.Controls.Add(Me.rdHNZoom)
        Me.GroupBox1.Controls.Add(Me.rhHNStretch)
        Me.GroupBox1.Controls.Add(Me.rdHNCenter)
        Me.GroupBox1.Controls.Add(Me.rdHNTile)
        Me.GroupBox1.Location = New System.Drawing.Point(327, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 92)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Kiểu hiển thị:"
        '
        'rdHNNone
        '
        Me.rdHNNone.AutoSize = True
        Me.rdHNNone.Location = New System.Drawing.Point(6, 20)
        Me.rdHNNone.Name = "rdHNNone"
        Me.rdHNNone.Size = New System.Drawing.Size(97, 17)
        Me.rdHNNone.TabIndex = 4
        Me.rdHNNone.TabStop = True
        Me.rdHNNone.Text = "Không thay đổi"
        Me.rdHNNone.UseVisualStyleBackColor = True
        '
        'rdHNZoom
        '
        Me.rdHNZoom.AutoSize = True
        Me.rdHNZoom.Location = New System.Drawing.Point(6, 66)
        Me.rdHNZoom.Name = "rdHNZoom"
        Me.rdHNZoom.Size = New System.Drawing.Size(51, 17)
        Me.rdHNZoom.TabIndex = 3
        Me.rdHNZoom.TabStop = True
        Me.rdHNZoom.Text = "Zoom"
        Me.rdHNZoom.UseVisualStyleBackColor = True
        '
        'rhHNStretch
        '
        Me.rhHNStretch.AutoSize = True
        Me.rhHNStretch.Location = New System.Drawing.Point(119, 43)
        Me.rhHNStretch.Name = "rhHNStretch"
        Me.rhHNStretch.Size = New System.Drawing.Size(66, 17)
        Me.rhHNStretch.TabIndex = 2
        Me.rhHNStretch.TabStop = True
        Me.rhHNStretch.Text = "Kéo giãn"
        Me.rhHNStretch.UseVisualStyleBackColor = True
        '
        'rdHNCenter
        '
        Me.rdHNCenter.AutoSize = True
        Me.rdHNCenter.Location = New System.Drawing.Point(6, 43)
        Me.rdHNCenter.Name = "rdHNCenter"
        Me.rdHNCenter.Size = New System.Drawing.Size(74, 17)
        Me.rdHNCenter.TabIndex = 1
        Me.rdHNCenter.TabStop = True
        Me.rdHNCenter.Text = "Canh giữa"
        Me.rdHNCenter.UseVisualStyleBackColor = True
        '
        'rdHNTile
        '
        Me.rdHNTile.AutoSize = True
        Me.rdHNTile.Location = New System.Drawing.Point(145, 20)
        Me.rdHNTile.Name = "rdHNTile"
        Me.rdHNTile.Size = New System.Drawing.Size(40, 17)
        Me.rdHNTile.TabIndex = 0
        Me.rdHNTile.TabStop = True
        Me.rdHNTile.Text = "Lát"
        Me.rdHNTile.UseVisualStyleBackColor = True
        '
        'btChonHinhNen
        '
        Me.btChonHinhNen.Location = New System.Drawing.Point(327, 324)
        Me.btChonHinhNen.Name = "btChonHinhNen"
        Me.btChonHinhNen.Size = New System.Drawing.Size(30, 23)
        Me.btChonHinhNen.TabIndex = 3
        Me.btChonHinhNen.Text = "..."
        Me.btChonHinhNen.UseVisualStyleBackColor = True
        '
        'btChonMauNen
        '
        Me.btChonMauNen.Location = New System.Drawing.Point(112, 56)
        Me.btChonMauNen.Name = "btChonMauNen"
        Me.btChonMauNen.Size = New System.Drawing.Size(30, 23)
        Me.btChonMauNen.TabIndex = 1
        Me.btChonMauNen.Text = "..."
        Me.btChonMauNen.UseVisualStyleBackColor = True
        '
        'rdHinhNen
        '
        Me.rdHinhNen.AutoSize = True
        Me.rdHinhNen.Location = New System.Drawing.Point(5, 88)
        Me.rdHinhNen.Name = "rdHinhNen"
        Me.rdHinhNen.Size = New System.Drawing.Size(67, 17)
        Me.rdHinhNen.TabIndex = 2
        Me.rdHinhNen.Text = "Hình nền"
        Me.rdHinhNen.UseVisualStyleBackColor = True
        '
        'rdMauNen
        '
        Me.rdMauNen.AutoSize = True
        Me.rdMauNen.Checked = True
        Me.rdMauNen.Location = New System.Drawing.Point(6, 6)
        Me.rdMauNen.Name = "rdMauNen"
        Me.rdMauNen.Size = New System.Drawing.Size(66, 17)
        Me.rdMauNen.TabIndex = 1
        Me.rdMauNen.TabStop = True
        Me.rdMauNen.Text = "Màu nền"
        Me.rdMauNen.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(521, 353)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Màu chữ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(261, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Xem thử:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(264, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(251, 328)
        Me.Panel1.TabIndex = 1
        '
        'pHinhNen
        '
        Me.pHinhNen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pHinhNen.Location = New System.Drawing.Point(6, 111)
        Me.pHinhNen.Name = "pHinhNen"
        Me.pHinhNen.Size = New System.Drawing.Size(315, 236)
        Me.pHinhNen.TabIndex = 1
        Me.pHinhNen.TabStop = False
        '
        'pMauNen
        '
        Me.pMauNen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pMauNen.Location = New System.Drawing.Point(6, 29)
        Me.pMauNen.Name = "pMauNen"
        Me.pMauNen.Size = New System.Drawing.Size(100, 50)
        Me.pMauNen.TabIndex = 1
        Me.pMauNen.TabStop = False
        '
        'frmOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(553, 403)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "telbeZa Calendar - Cài đặt"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.pHinhNen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pMauNen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents btChonMauNen As System.Windows.Forms.Button
    Friend WithEvents pMauNen As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdHinhNen As System.Windows.Forms.RadioButton
    Friend WithEvents rdMauNen As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents rdHNCenter As System.Windows.Forms.RadioButton
    Friend WithEvents rdHNTile As System.Windows.Forms.RadioButton
    Friend WithEvents rhHNStretch As System.Windows.Forms.RadioButton
    Friend WithEvents rdHNNone As System.Windows.Forms.RadioButton
    Friend WithEvents rdHNZoom As System.Windows.Forms.RadioButton
    Friend WithEvents btChonHinhNen As System.Windows.Forms.Button
    Friend WithEvents pHinhNen As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
