Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Imports Oracle.DataAccess.Client
Partial Public Class frmLogonODP

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Opens the shared p_odpConn from the trimmed service, user ID and password, so leading or
    ''' trailing spaces in any of them never reach Oracle.
    ''' </summary>
    Private Sub cmdLogon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogon.Click
        '****************************************************************
        '* 機能:    データベース(OracleDataBase)への接続とログオン      *
        '****************************************************************
        'Oracleへ接続し、p_odpConnオブジェクトにコネクション情報を保持する
        'エラー時にはメッセージボックスにエラー情報を表示する
        Dim l_strConn As String

        ' Any failure leaves the dialog open for another try, and the cursor is always restored.
        Try
            ' カーソルを砂時計に変更する
            Me.Cursor = Cursors.WaitCursor()
            ' ODP.NETのコネクション文字列を設定する
            ' The builder quotes each value, so a ';' or '=' typed in one never starts another keyword
            Dim l_csbConn As New System.Data.Common.DbConnectionStringBuilder()
            l_csbConn("Data Source") = Trim(txtService.Text)
            l_csbConn("User ID") = Trim(txtUserID.Text)
            l_csbConn("Password") = Trim(txtPasswd.Text)
            l_strConn = l_csbConn.ConnectionString
            ' コネクション文字列
            p_odpConn.ConnectionString = l_strConn
            ' オープン
            p_odpConn.Open()
            ' 06-03 opens its own connection with the same string
            p_strConn = l_strConn
            ' ログオン成功であることを設定
            Me.DialogResult = DialogResult.OK
            Me.Close()

        Catch
            ' ErrorToString with no argument returns the message of the error this Catch just
            ' took.
            Dim l_strMessage As String
            ' エラーメッセージ保持
            l_strMessage = ErrorToString()
            ' エラーメッセージ
            MsgBox(l_strMessage, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Me.Text)
        Finally
            ' カーソルを元に戻す
            Me.Cursor = Cursors.Default
        End Try


    End Sub
End Class
