Imports System.Diagnostics, System.IO
Public NotInheritable Class frmAbout

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

#Region ":: FORM : EVENTLOAD : INITIALIZES ::"
        ' Initialize the AboutBox to display the product information from the assembly information.
        ' Change assembly information settings for your application through either:
        ' - Project->Properties->Application->Assembly Information
        ' - AssemblyInfo.vb
        ' Set the title of the form.
        Dim applicationTitle As String
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            ' The Path call drops text after the last dot, so an assembly named "Lich.Desktop"
            ' would show as "Lich".
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("Thông tin về {0}", applicationTitle)
        ' Initialize all of the text displayed on the About Box.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Phiên bản {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
#End Region

        ' Runs queued window messages first, so other handlers can run before navigation starts.
        Application.DoEvents()
        ' WB is hidden and suppresses script errors, so this page only loads in the background.
        WB.Navigate("http://software.example/forum")

    End Sub


#Region ":: FORM : EVENTCLICK : INITIALIZES ::"
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
#End Region

    Private Sub RichTextBox1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' The link text goes straight to the shell, which opens it with its registered handler.
        Process.Start(e.LinkText)
    End Sub

    Private Sub LogoPictureBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LogoPictureBox.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            MsgBox("Hi! Chào mọi người ^^ Ghé thăm trang www.software.example tí nha ^^", MsgBoxStyle.Critical, "Báo lỗi!")
            Process.Start("http://software.example/forum")
        End If
    End Sub
End Class
