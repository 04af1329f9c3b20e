<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdd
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txDanhNgon = New System.Windows.Forms.TextBox
        Me.txDes = New System.Windows.Forms.TextBox
        Me.txAuthor = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.btBoQua = New System.Windows.Forms.Button
        Me.btAdd = New System.Windows.Forms.Button
        Me.lsID = New System.Windows.Forms.ListBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lsDN = New System.Windows.Forms.ListBox
        Me.btMod = New System.Windows.Forms.Button
        Me.btUpdate = New System.Windows.Forms.Button
        Me.txID = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Danh ngôn:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Ghi chú:"
        '
        'txDanhNgon
        '
        Me.txDanhNgon.Location = New System.Drawing.Point(81, 12)
        Me.txDanhNgon.Multiline = True
        Me.txDanhNgon.Name = "txDanhNgon"
        Me.txDanhNgon.Size = New System.Drawing.Size(418, 42)
        Me.txDanhNgon.TabIndex = 0
        '
        'txDes
        '
        Me.txDes.Location = New System.Drawing.Point(81, 60)
        Me.txDes.Name = "txDes"
        Me.txDes.Size = New System.Drawing.Size(418, 21)
        Me.txDes.TabIndex = 1
        '
        'txAuthor
        '
        Me.txAuthor.BackColor = System.Drawing.SystemColors.Window
        Me.txAuthor.Location = New System.Drawing.Point(81, 87)
        Me.txAuthor.Name = "txAuthor"
        Me.txAuthor.Size = New System.Drawing.Size(418, 21)
        Me.txAuthor.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(13, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Tác giả:"
        '
        'btBoQua
        '
        Me.btBoQua.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btBoQua.Location = New System.Drawing.Point(399, 114)
        Me.btBoQua.Name = "btBoQua"
        Me.btBoQua.Size = New System.Drawing.Size(100, 30)
        Me.btBoQua.TabIndex = 7
        Me.btBoQua.Text = "Đó&ng"
        Me.btBoQua.UseVisualStyleBackColor = True
        '
        'btAdd
        '
        Me.btAdd.Location = New System.Drawing.Point(81, 114)
        Me.btAdd.Name = "btAdd"
        Me.btAdd.Size = New System.Drawing.Size(100, 30)
        Me.btAdd.TabIndex = 3
        Me.btAdd.Text = "&Thêm mới"
        Me.btAdd.UseVisualStyleBackColor = True
        '
        'lsID
        '
        Me.lsID.FormattingEnabled = True
        Me.lsID.Location = New System.Drawing.Point(6, 181)
        Me.lsID.Name = "lsID"
        Me.lsID.Size = New System.Drawing.Size(34, 69)
        Me.lsID.TabIndex = 17
        Me.lsID.Visible = False
        '
        'lsDN
        '
        Me.lsDN.FormattingEnabled = True
        Me.lsDN.HorizontalScrollbar = True
        Me.lsDN.Location = New System.Drawing.Point(12, 150)
        Me.lsDN.Name = "lsDN"
        Me.lsDN.Size = New System.Drawing.Size(487, 238)
        Me.lsDN.TabIndex = 6
        '
        'btMod
        '
        Me.btMod.Location = New System.Drawing.Point(187, 114)
        Me.btMod.Name = "btMod"
        Me.btMod.Size = New System.Drawing.Size(100, 30)
        Me.btMod.TabIndex = 4
        Me.btMod.Text = "&Sửa"
        Me.btMod.UseVisualStyleBackColor = True
        '
        'btUpdate
        '
        Me.btUpdate.Location = New System.Drawing.Point(293, 114)
        Me.btUpdate.Name = "btUpdate"
        Me.btUpdate.Size = New System.Drawing.Size(100, 30)
        Me.btUpdate.TabIndex = 5
        Me.btUpdate.Text = "&Cập nhật"
        Me.btUpdate.UseVisualStyleBackColor = True
        '
        'txID
        '
        Me.txID.Location = New System.Drawing.Point(12, 33)
        Me.txID.Name = "txID"
        Me.txID.Size = New System.Drawing.Size(63, 21)
        Me.txID.TabIndex = 18
        '
        'frmAdd
        '
        Me.AcceptButton = Me.btAdd
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btBoQua
        Me.ClientSize = New System.Drawing.Size(511, 400)
        Me.Controls.Add(Me.txID)
        Me.Controls.Add(Me.btUpdate)
        Me.Controls.Add(Me.btMod)
        Me.Controls.Add(Me.lsDN)
        Me.Controls.Add(Me.lsID)
        Me.Controls.Add(Me.btAdd)
        Me.Controls.Add(Me.btBoQua)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txAuthor)
        Me.Controls.Add(Me.txDes)
        Me.Controls.Add(Me.txDanhNgon)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "telbeZa Calendar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txDanhNgon As System.Windows.Forms.TextBox
    Friend WithEvents txDes As System.Windows.Forms.TextBox
    Friend WithEvents txAuthor As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btBoQua As System.Windows.Forms.Button
    Friend WithEvents btAdd As System.Windows.Forms.Button
    Friend WithEvents lsID As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lsDN As System.Windows.Forms.ListBox
    Friend WithEvents btMod As System.Windows.Forms.Button
    Friend WithEvents btUpdate As System.Windows.Forms.Button
    Friend WithEvents txID As System.Windows.Forms.TextBox
End Class
