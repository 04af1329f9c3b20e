Public Class QuotesTests
    Private ReadOnly folder As String = IO.Path.GetDirectoryName(GetType(frmAdd).Assembly.Location)

    ''' <summary>
    ''' A new quotes database from the shipped schema, with the SQL given run after it.
    ''' </summary>
    Private Sub NewDatabase(ByVal sql As String)
        Dim db As String = IO.Path.Combine(folder, "telbeZa_Calendar_data.mdb")
        IO.File.Delete(db)
        Dim schema As String = IO.Path.Combine(folder, "telbeZa_Calendar_data.sql")
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & db & """ "".read '" & schema & "'"" """ & sql & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    Private Sub AddQuote(ByVal quote As String, ByVal author As String)
        Dim add As New frmAdd
        add.Show()
        Assert.False(add.txAuthor.ReadOnly)
        add.txDanhNgon.Text = quote
        add.txDes.Text = "Tục ngữ"
        add.txAuthor.Text = author
        add.btAdd.PerformClick()
        Assert.True(add.IsDisposed)
    End Sub

    <Fact>
    Public Sub AddedQuotesAreSavedAndListed()
        NewDatabase("")
        AddQuote("Có công mài sắt, có ngày nên kim.", "Khuyết danh")
        AddQuote("Đi một ngày đàng, học một sàng khôn.", "Khuyết danh")
        Dim list As New frmAdd
        list.Show()
        Assert.Equal({"Có công mài sắt, có ngày nên kim.", "Đi một ngày đàng, học một sàng khôn."}, list.lsDN.Items.Cast(Of String))
        Assert.Equal({0, 1}, list.lsID.Items.Cast(Of Integer))
        list.Close()
    End Sub

    <Fact>
    Public Sub QuotesFormOpensFromMenuAndClosesOnDong()
        NewDatabase("")
        Dim forms = Global.fennoTor.NET.My.MyProject.Forms
        Dim main = forms.frmMain
        main.Show()
        Dim shown As Boolean = False
        ' The dialog's own message loop runs this, while the menu item's click has not returned.
        main.BeginInvoke(Sub()
                             shown = forms.frmAdd.Visible
                             forms.frmAdd.btBoQua.PerformClick()
                         End Sub)
        main.mnuDanhNgon.PerformClick()
        Assert.True(shown)
        Assert.False(forms.frmAdd.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub GetIDInsertGivesLowestFreeId()
        Dim add As New frmAdd
        NewDatabase("insert into tSoftware(sID, sSoftware) values (0, 'a'), (1, 'b'), (3, 'c');")
        Assert.Equal(2, add.GetIDInsert("Select * from danhngon", "sid"))
        NewDatabase("insert into tSoftware(sID, sSoftware) values (0, 'a'), (1, 'b'), (2, 'c');")
        Assert.Equal(3, add.GetIDInsert("Select * from danhngon", "sid"))
        add.Dispose()
    End Sub
End Class
