' Takes a quote, an author and a description from text boxes and inserts them as a new tSoftware
' row, closing the form once the insert succeeds. On load, LoadDN reads every danhngon row,
' putting the quote into lsDN and its sID into lsID in the same order, which lets stMod map a
' selection to its ID. The Add button and the Enter key in the form, txDanhNgon and txDes all go
' through btAdd_Click. That handler calls AddNew only when both quote and author are filled in.
' AddNew first asks GetIDInsert for the lowest sid not yet used, then opens its own connection for
' the insert.
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Data.Common
Public Class frmAdd
    ''' <summary>
    ''' Mode number written by stNew (0), stAdd (1) and stMod (2).
    ''' </summary>
    Dim fState As Integer
    Private Sub frmAdd_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call btAdd_Click(sender, e)
        End If
    End Sub

    Private Sub frmAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call LoadDN()
    End Sub


    ''' <summary>
    ''' Adds one lsDN entry and one lsID entry per danhngon row, in read order.
    ''' </summary>
    Public Sub LoadDN()
        Dim sql As String = "Select * from danhngon"
        lsDN.Items.Clear()
        DB = New OleDbConnection(strPath)
        DB.Open()
        DA.SelectCommand = New OleDbCommand(sql, DB)
        DC.Connection = DB
        DC.CommandText = sql
        DR = DC.ExecuteReader
        While DR.Read
            lsDN.Items.Add(DR("sDanhNgon"))
            lsID.Items.Add(DR("sID"))
        End While
        DR.Close()
        DB.Close()
        DB.Dispose()
        If Err.Number = 0 Then
        End If

    End Sub

    Private Sub btAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAdd.Click
        ' A blank quote shows a message and puts focus back on txDanhNgon; Trim makes an entry of
        ' only spaces count as blank.
        If Trim(txDanhNgon.Text) <> "" Then
            ' An empty author makes the click do nothing, with no message; the user types the
            ' author in txAuthor.
            If Trim(txAuthor.Text) <> "" Then

                Call AddNew()
            End If
        Else
            MsgBox("Bạn cần nhập tên của phần mềm!", MsgBoxStyle.Exclamation, "Thông báo!")
            txDanhNgon.Focus()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' stNew, stAdd and stMod all enable Add and Modify and disable Update; they differ only in the
    ''' fState value they set.
    ''' </summary>
    Public Sub stNew()
        btAdd.Enabled = True
        btMod.Enabled = True
        btUpdate.Enabled = False
        txID.Text = ""
        txDanhNgon.Text = ""
        txAuthor.Text = ""
        txDes.Text = ""
        fState = 0
    End Sub
    Public Sub stAdd()
        btAdd.Enabled = True
        btMod.Enabled = True
        btUpdate.Enabled = False
        txID.Text = ""
        txDanhNgon.Text = ""
        txAuthor.Text = ""
        txDes.Text = ""
        fState = 1
    End Sub
    Public Sub stMod()
        btAdd.Enabled = True
        btMod.Enabled = True
        btUpdate.Enabled = False
        ' The ID is taken from lsID at the same index as the lsDN selection, so this relies on
        ' both lists having been filled in the same order; with nothing selected the ID box is
        ' emptied.
        If lsDN.SelectedIndex >= 0 Then
            txID.Text = lsID.Items(lsDN.SelectedIndex)
        Else
            txID.Text = ""
        End If
        fState = 2
    End Sub

    Public Sub stUpdate()
    End Sub
    Private Sub AddNew()
        Dim ID As Integer, root As Integer
        Dim strDanhNgon As String, strDes As String, strAuthor$
        ' GetIDInsert opens and closes its own connection, so it finishes before the insert
        ' connection below is opened.
        ID = GetIDInsert("Select * from tSoftware", "sid")

        strDanhNgon = txDanhNgon.Text
        strDes = txDes.Text
        strAuthor = txAuthor.Text
        ' Fields are cleared and the form closed only after the insert succeeds; an exception
        ' leaves the form open with its text in place and says so in a message box.
        Try
            DB = New OleDbConnection(strPath)
            DB.Open()
            ' OleDb binds ? placeholders by position, not by the @ names, so the AddWithValue
            ' calls must stay in the order sID, sRoot, sSoftware, sDes, sFolderFile; the quote
            ' goes to sSoftware and the author to sFolderFile.
            DC.CommandText = "Insert Into tSoftware(sID,sRoot,sSoftware,sDes,sFolderFile) Values (?, ?, ?, ?, ?);"
            DC.Parameters.Clear()
            DC.Parameters.AddWithValue("@sID", ID)
            ' root is never assigned, so sRoot is written as its Integer default of 0.
            DC.Parameters.AddWithValue("@sRoot", root)
            DC.Parameters.AddWithValue("@sSoftware", strDanhNgon)
            DC.Parameters.AddWithValue("@sDes", strDes)
            DC.Parameters.AddWithValue("@sFolderFile", strAuthor)
            DC.Connection = DB
            DC.ExecuteNonQuery()
            DC.Parameters.Clear()
            DB.Close()
            DB.Dispose()

            Call ClearText()
            Me.Close()
            frmMain.Focus()
        Catch ex As Exception
            DB.Close()
            DB.Dispose()
            MsgBox("Không lưu được danh ngôn!" & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Thông báo!")
        End Try

    End Sub

    Public Sub ClearText()
        txDanhNgon.Text = ""
        txDes.Text = ""
        txAuthor.Text = ""

    End Sub
    ''' <summary>
    ''' Reads rows in order and returns the id of the first row whose name column equals the
    ''' argument; if no row matches, the result keeps its Integer default of 0.
    ''' </summary>
    Public Function GetID(ByVal sqlString As String, ByVal name As String) As Integer
        DB = New OleDbConnection(strPath)
        DB.Open()
        DA.SelectCommand = New OleDbCommand(sqlString, DB)
        DC.Connection = DB
        DC.CommandText = sqlString
        DR = DC.ExecuteReader
        While DR.Read
            If DR("name") = name Then
                GetID = DR("id")
                Exit While
            End If
        End While
        DR.Close()
        DB.Close()
        DB.Dispose()
        If Err.Number = 0 Then

        Else
            GetID = 0
        End If
    End Function

    ''' <summary>
    ''' Returns the smallest non-negative integer missing from the given column. It replaces lsID's
    ''' items with that column's values, then tests 0 up to the row count minus 1 and stops at the
    ''' first value not found. With sids 0, 1, 3 it finds 0 and 1, stops at 2 and returns 2. With 0,
    ''' 1, 2 none is missing and the result is 3, the row count. An empty table returns 0.
    ''' </summary>
    Public Function GetIDInsert(ByVal sqlString As String, ByVal name As String) As Integer
        Dim ds As New DataSet
        lsID.Items.Clear()
        Dim ID As Integer, i As Integer, Result As Integer
        Result = 0
        ID = 1
        Dim ilId As Integer = 0
        DB = New OleDbConnection(strPath)
        DB.Open()
        DA.SelectCommand = New OleDbCommand(sqlString, DB)
        ' The DataSet is filled only to get the row count that bounds the search loop.
        DA.Fill(ds)
        DC.Connection = DB
        DC.CommandText = sqlString
        DR = DC.ExecuteReader
        While DR.Read
            lsID.Items.Add(DR(name))
        End While
        For i = 0 To ds.Tables(0).Rows.Count - 1
            If lsID.Items.IndexOf(i) = -1 Then
                ilId = i
                Exit For
            End If
            ' Each value found leaves ilId one past i, so a run with no gap ends with ilId equal
            ' to the row count.
            ilId = ilId + 1
        Next
        DR.Close()
        DB.Close()
        DB.Dispose()
        GetIDInsert = ilId
    End Function

    Private Sub btXoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call ClearText()
    End Sub


    ''' <summary>
    ''' Enter in the quote or description box submits the same way as the Add button.
    ''' </summary>
    Private Sub txDanhNgon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txDanhNgon.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call btAdd_Click(sender, e)
        End If
    End Sub

    Private Sub txDes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txDes.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call btAdd_Click(sender, e)
        End If
    End Sub

End Class
