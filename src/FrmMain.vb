Imports PublicModule
Imports System.Data.OleDb

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form
    Private Datatable1 As DataTable
    Private DefaultView1 As DataView
    Dim deviceNotifyObj As DeviceNotify
    Dim IsStart As Boolean
    ''' <summary>
    ''' Shared, so every FrmMain instance sees one value.
    ''' </summary>
    Public Shared DevicePath As String

    ''' <summary>
    ''' Close raises FormClosing, so menu and toolbar exits take the same closing path as the
    ''' window's close box.
    ''' </summary>
    Private Sub CloseForm(ByVal sender As Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub ChangePassword(ByVal sender As Object, ByVal e As System.EventArgs)
        XGMM(Nothing, Nothing)
    End Sub

    Private Sub tsmReg_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        TSSZ(Nothing, Nothing)
    End Sub

    Private Sub tsmQXFP_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AssignPrivileges(Nothing, Nothing)
    End Sub

    Private Sub tsmCZRZ_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ChangeLog(Nothing, Nothing)
    End Sub

    Private Sub tsmBF_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        BackupData(Nothing, Nothing)
    End Sub

    Private Sub trvWork_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        OpenWorkNode()
    End Sub

    Private Sub trvSystem_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        OpenSystemNode()
    End Sub

    Private Sub tsbExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub tsmSJZD_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        DataDictionary(Nothing, Nothing)
    End Sub

    Private Sub trvQuery_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs)
        OpenQueryNode()
    End Sub

    ''' <summary>
    ''' Clicking a node that is already selected raises no AfterSelect, so double-clicking reopens
    ''' that node's function.
    ''' </summary>
    Private Sub trvWork_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        OpenWorkNode()
    End Sub

    Private Sub trvSystem_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        OpenSystemNode()
    End Sub

    Private Sub trvQuery_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        OpenQueryNode()
    End Sub

    ''' <summary>
    ''' Runs once, before the first FrmMain is created or any shared member such as DevicePath is
    ''' touched, so Startup always precedes form setup.
    ''' </summary>
    Shared Sub New()
        ZalbeRa.Startup()
    End Sub
End Class
