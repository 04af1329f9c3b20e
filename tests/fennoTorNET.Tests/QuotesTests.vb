''' <summary>
''' Drives frmAdd against a quotes database that the sqlite3 command-line tool builds afresh for
''' each test, since the program's OleDb classes pass their work to SQLite. NewDatabase deletes the
''' file, reads the shipped schema into it, runs any extra SQL and fails the test if sqlite3 exits
''' with an error. A successful add closes the form, and a later frmAdd lists the saved quotes with
''' ids from 0 upward. While another sqlite3 process holds the write lock the add shows a message
''' box and the form stays open with its input. Work posted with BeginInvoke runs inside the modal
''' loop the click starts.
''' </summary>
Public Class QuotesTests
    Private ReadOnly folder As String = IO.Path.GetDirectoryName(GetType(frmAdd).Assembly.Location)
    Private ReadOnly database As String = IO.Path.Combine(folder, "telbeZa_Calendar_data.mdb")

    ''' <summary>
    ''' A new quotes database from the shipped schema, with the SQL given run after it.
    ''' </summary>
    Private Sub NewDatabase(ByVal sql As String)
        IO.File.Delete(database)
        Dim schema As String = IO.Path.Combine(folder, "telbeZa_Calendar_data.sql")
        ' Each argument is wrapped in double quotes, and the schema path also in single quotes
        ' inside the .read command, so paths with spaces hold together.
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & database & """ "".read '" & schema & "'"" """ & sql & """") With {.UseShellExecute = False})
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
        ' The reader hands SQLite's 64-bit integers back as Integer, so the ids cast to Integer
        ' here.
        Assert.Equal({0, 1}, list.lsID.Items.Cast(Of Integer))
        list.Close()
    End Sub

    <Fact>
    Public Sub QuoteNotSavedInLockedDatabaseGetsMessage()
        NewDatabase("")
        Dim add As New frmAdd
        add.Show()
        add.txDanhNgon.Text = "Có công mài sắt, có ngày nên kim."
        add.txAuthor.Text = "Khuyết danh"
        ' Another program holds the database's write lock until its input ends; the insert gives up
        ' after its 30 s timeout.
        Dim other = Process.Start(New ProcessStartInfo("sqlite3", """" & database & """") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        ' begin immediate takes the write lock at once, and waiting for the echoed line makes sure
        ' it is held before the click.
        other.StandardInput.WriteLine("begin immediate; select 'locked';")
        Assert.Equal("locked", other.StandardOutput.ReadLine())
        Dim message As String = Nothing
        ' The message box's own message loop runs this, while the click has not returned.
        add.BeginInvoke(Sub()
                            ' The newest open form is the message box the failed insert raised.
                            Dim box As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                            message = box.Text
                            box.Close()
                        End Sub)
        add.btAdd.PerformClick()
        other.StandardInput.Close()
        other.WaitForExit()
        Assert.Equal("Thông báo!", message)
        Assert.False(add.IsDisposed)
        Assert.Equal("Khuyết danh", add.txAuthor.Text)
        add.Close()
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
        ' With ids 0, 1 and 3 taken the lowest free id is 2; with 0 to 2 taken it is the next one,
        ' 3.
        NewDatabase("insert into tSoftware(sID, sSoftware) values (0, 'a'), (1, 'b'), (3, 'c');")
        Assert.Equal(2, add.GetIDInsert("Select * from danhngon", "sid"))
        NewDatabase("insert into tSoftware(sID, sSoftware) values (0, 'a'), (1, 'b'), (2, 'c');")
        Assert.Equal(3, add.GetIDInsert("Select * from danhngon", "sid"))
        add.Dispose()
    End Sub
End Class
