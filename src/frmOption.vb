' Declares the frmOption form class, whose Load event handler runs no code.
Imports System
Imports System.Threading.Thread
Imports System.Windows.Forms
Imports System.data

Public Class frmOption

    Private Sub frmOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
