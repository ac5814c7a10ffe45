' Loads data set dsEmp into grid dgrdEmp through data adapter odpEmp once a logon dialog succeeds,
' and writes edits back when Save is chosen. The adapter's commands receive the shared connection
' p_odpConn only after logon, so filling and saving depend on that order. Errors in either step
' appear in a message box.
Imports System.Data.OracleClient
Imports Oracle.DataAccess.Client


Partial Public Class frmSamp0602
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

#Region "MAIN"

    <System.STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmSamp0602())
    End Sub

#End Region

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load only starts the timer, so the logon dialog opens from the tick rather than inside
        ' Load.
        tmrLoad.Enabled = True
    End Sub

    Private Sub tmrLoad_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrLoad.Tick

        Dim frmLogon As Form
        Dim Ans As MsgBoxResult

        frmLogon = New frmLogonODP

        Try
            ' Stopping the timer first keeps it from ticking again and opening another logon
            ' dialog.
            tmrLoad.Enabled = False

            'Logon?
            Ans = frmLogon.ShowDialog
            ' On any result but OK nothing is loaded, and the grid stays empty.
            If Ans = MsgBoxResult.Ok Then

                'プロバイダの設定
                odpCmdSel.Connection = p_odpConn
                odpCmdUpd.Connection = p_odpConn
                odpCmdIns.Connection = p_odpConn
                odpCmdDel.Connection = p_odpConn

                'データを取得する
                odpEmp.Fill(dsEmp)

                'DataGridを更新する
                dgrdEmp.Refresh()

            End If

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, _
                    System.Windows.Forms.MessageBoxButtons.OK, _
                System.Windows.Forms.MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click

        Try

            'データベースを更新する
            odpEmp.Update(dsEmp)

        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, _
                    System.Windows.Forms.MessageBoxButtons.OK, _
                System.Windows.Forms.MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        'フォームを閉じる
        Me.Close()
    End Sub
End Class
