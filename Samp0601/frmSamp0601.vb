' Shows records in a grid and lets the user save edits to them. Loading is deferred: the Load
' handler only starts tmrLoad, and its first tick turns the timer off before filling dsEmp through
' odpEmp. The Save menu sends dsEmp's pending changes back through the same adapter. Errors from
' either step are shown in a message box instead of being raised.
Partial Public Class frmSamp0601

    Public Sub New()
        MyBase.New()

        '-----------------------------------------------------------------
        ' Windows フォーム デザイナでの操作に必要です。
        '-----------------------------------------------------------------
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Filling in Load would run before the window is shown, so the timer lets Load return first.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-------------------------------------------------------------
        ' 画面表示後すぐタイマーを起動してロード処理を行う
        '-------------------------------------------------------------
        tmrLoad.Enabled = True
    End Sub

    Private Sub tmrLoad_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLoad.Tick
        '-------------------------------------------------------------
        ' タイマーを停止し、データを読み込んでグリッドに表示する
        '-------------------------------------------------------------
        Dim frmLogOn As Form = New frmLogonODP()

        ' The timer is disabled before Fill, so a failed Fill is not retried on the next tick.
        Try
            ' ロード処理が再度発生しないようタイマーを停止
            tmrLoad.Enabled = False

            ' レコードを読み込む
            odpEmp.Fill(dsEmp)
            dgrdEmp.Refresh()


        Catch exp As Exception
            MessageBox.Show(exp.Message, Me.Text, _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    ''' <summary>
    ''' On failure only the message is shown, so the user can choose Save again.
    ''' </summary>
    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        '-------------------------------------------------------------
        ' データセットの変更内容をデータソースへ反映する
        '-------------------------------------------------------------
        Try
            'データセットに反映された変更内容をデータソース(テーブル)に反映
            odpEmp.Update(dsEmp)


        Catch exp As Exception
            MessageBox.Show(exp.Message, Me.Text, _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        '-------------------------------------------------------------
        ' ウィンドウを閉じる
        '-------------------------------------------------------------
        Me.Close()
    End Sub

End Class
