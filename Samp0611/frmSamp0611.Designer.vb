Option Strict On
Option Explicit On 

Partial Public Class frmSamp0611
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tmrLoad As System.Windows.Forms.Timer
    Friend WithEvents dsEmp As System.Data.DataSet
    Friend WithEvents dgrdEmp As System.Windows.Forms.DataGrid
    Friend WithEvents mnuSamp0601 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents odEmp As System.Data.OracleClient.OracleDataAdapter
    Friend WithEvents OracleSelectCommand1 As System.Data.OracleClient.OracleCommand
    Friend WithEvents OracleInsertCommand1 As System.Data.OracleClient.OracleCommand
    Friend WithEvents OracleUpdateCommand1 As System.Data.OracleClient.OracleCommand
    Friend WithEvents OracleDeleteCommand1 As System.Data.OracleClient.OracleCommand

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.tmrLoad = New System.Windows.Forms.Timer(Me.components)
        Me.dsEmp = New System.Data.DataSet
        Me.dgrdEmp = New System.Windows.Forms.DataGrid
        Me.mnuSamp0601 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileSave = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.odEmp = New System.Data.OracleClient.OracleDataAdapter
        Me.OracleDeleteCommand1 = New System.Data.OracleClient.OracleCommand
        Me.OracleInsertCommand1 = New System.Data.OracleClient.OracleCommand
        Me.OracleSelectCommand1 = New System.Data.OracleClient.OracleCommand
        Me.OracleUpdateCommand1 = New System.Data.OracleClient.OracleCommand
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgrdEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrLoad
        '
        Me.tmrLoad.Interval = 1
        '
        'dsEmp
        '
        Me.dsEmp.DataSetName = "NewDataSet"
        Me.dsEmp.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'dgrdEmp
        '
        Me.dgrdEmp.DataMember = ""
        Me.dgrdEmp.DataSource = Me.dsEmp
        Me.dgrdEmp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgrdEmp.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgrdEmp.Location = New System.Drawing.Point(0, 0)
        Me.dgrdEmp.Name = "dgrdEmp"
        Me.dgrdEmp.Size = New System.Drawing.Size(292, 266)
        Me.dgrdEmp.TabIndex = 0
        '
        'mnuSamp0601
        '
        Me.mnuSamp0601.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileSave, Me.MenuItem3, Me.mnuFileExit})
        Me.mnuFile.Text = "ファイル(&F)"
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Index = 0
        Me.mnuFileSave.Text = "上書き保存(&S)"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "-"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 2
        Me.mnuFileExit.Text = "終了(&X)"
        '
        'odEmp
        '
        Me.odEmp.DeleteCommand = Me.OracleDeleteCommand1
        Me.odEmp.InsertCommand = Me.OracleInsertCommand1
        Me.odEmp.SelectCommand = Me.OracleSelectCommand1
        Me.odEmp.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "EMP", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("EMPNO", "EMPNO"), New System.Data.Common.DataColumnMapping("ENAME", "ENAME"), New System.Data.Common.DataColumnMapping("JOB", "JOB"), New System.Data.Common.DataColumnMapping("MGR", "MGR"), New System.Data.Common.DataColumnMapping("HIREDATE", "HIREDATE"), New System.Data.Common.DataColumnMapping("SAL", "SAL"), New System.Data.Common.DataColumnMapping("COMM", "COMM"), New System.Data.Common.DataColumnMapping("DEPTNO", "DEPTNO")})})
        Me.odEmp.UpdateCommand = Me.OracleUpdateCommand1
        '
        'OracleDeleteCommand1
        '
        Me.OracleDeleteCommand1.CommandText = "DELETE FROM EMP WHERE (EMPNO = :Original_EMPNO) AND (COMM = :Original_COMM OR :Or" & _
        "iginal_COMM IS NULL AND COMM IS NULL) AND (DEPTNO = :Original_DEPTNO OR :Origina" & _
        "l_DEPTNO IS NULL AND DEPTNO IS NULL) AND (ENAME = :Original_ENAME OR :Original_" & _
        "ENAME IS NULL AND ENAME IS NULL) AND (HIREDATE = :Original_HIREDATE OR :Original" & _
        "_HIREDATE IS NULL AND HIREDATE IS NULL) AND (JOB = :Original_JOB OR :Original_JO" & _
        "B IS NULL AND JOB IS NULL) AND (MGR = :Original_MGR OR :Original_MGR IS NULL AND" & _
        " MGR IS NULL) AND (SAL = :Original_SAL OR :Original_SAL IS NULL AND SAL IS NULL)" & _
        ""
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_EMPNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "EMPNO", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_COMM", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "COMM", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_DEPTNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(2, Byte), CType(0, Byte), "DEPTNO", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_ENAME", System.Data.OracleClient.OracleType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ENAME", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_HIREDATE", System.Data.OracleClient.OracleType.DateTime, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HIREDATE", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_JOB", System.Data.OracleClient.OracleType.VarChar, 9, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "JOB", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_MGR", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "MGR", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleDeleteCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_SAL", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "SAL", System.Data.DataRowVersion.Original, Nothing))
        '
        'OracleInsertCommand1
        '
        Me.OracleInsertCommand1.CommandText = "INSERT INTO EMP(EMPNO, ENAME, JOB, MGR, HIREDATE, SAL, COMM, DEPTNO) VALUES (:EMP" & _
        "NO, :ENAME, :JOB, :MGR, :HIREDATE, :SAL, :COMM, :DEPTNO)"
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":EMPNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "EMPNO", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":ENAME", System.Data.OracleClient.OracleType.VarChar, 10, "ENAME"))
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":JOB", System.Data.OracleClient.OracleType.VarChar, 9, "JOB"))
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":MGR", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "MGR", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":HIREDATE", System.Data.OracleClient.OracleType.DateTime, 0, "HIREDATE"))
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":SAL", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "SAL", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":COMM", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "COMM", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleInsertCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":DEPTNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(2, Byte), CType(0, Byte), "DEPTNO", System.Data.DataRowVersion.Current, Nothing))
        '
        'OracleSelectCommand1
        '
        Me.OracleSelectCommand1.CommandText = "SELECT EMPNO, ENAME, JOB, MGR, HIREDATE, SAL, COMM, DEPTNO FROM EMP"
        '
        'OracleUpdateCommand1
        '
        Me.OracleUpdateCommand1.CommandText = "UPDATE EMP SET EMPNO = :EMPNO, ENAME = :ENAME, JOB = :JOB, MGR = :MGR, HIREDATE " & _
        "= :HIREDATE, SAL = :SAL, COMM = :COMM, DEPTNO = :DEPTNO WHERE (EMPNO = :Original" & _
        "_EMPNO) AND (COMM = :Original_COMM OR :Original_COMM IS NULL AND COMM IS NULL) " & _
        "AND (DEPTNO = :Original_DEPTNO OR :Original_DEPTNO IS NULL AND DEPTNO IS NULL) A" & _
        "ND (ENAME = :Original_ENAME OR :Original_ENAME IS NULL AND ENAME IS NULL) AND (H" & _
        "IREDATE = :Original_HIREDATE OR :Original_HIREDATE IS NULL AND HIREDATE IS NULL)" & _
        " AND (JOB = :Original_JOB OR :Original_JOB IS NULL AND JOB IS NULL) AND (MGR = :" & _
        "Original_MGR OR :Original_MGR IS NULL AND MGR IS NULL) AND (SAL = :Original_SAL " & _
        "OR :Original_SAL IS NULL AND SAL IS NULL)"
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":EMPNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "EMPNO", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":ENAME", System.Data.OracleClient.OracleType.VarChar, 10, "ENAME"))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":JOB", System.Data.OracleClient.OracleType.VarChar, 9, "JOB"))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":MGR", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "MGR", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":HIREDATE", System.Data.OracleClient.OracleType.DateTime, 0, "HIREDATE"))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":SAL", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "SAL", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":COMM", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "COMM", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":DEPTNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(2, Byte), CType(0, Byte), "DEPTNO", System.Data.DataRowVersion.Current, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_EMPNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "EMPNO", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_COMM", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "COMM", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_DEPTNO", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(2, Byte), CType(0, Byte), "DEPTNO", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_ENAME", System.Data.OracleClient.OracleType.VarChar, 10, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ENAME", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_HIREDATE", System.Data.OracleClient.OracleType.DateTime, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "HIREDATE", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_JOB", System.Data.OracleClient.OracleType.VarChar, 9, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "JOB", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_MGR", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(4, Byte), CType(0, Byte), "MGR", System.Data.DataRowVersion.Original, Nothing))
        Me.OracleUpdateCommand1.Parameters.Add(New System.Data.OracleClient.OracleParameter(":Original_SAL", System.Data.OracleClient.OracleType.Number, 0, System.Data.ParameterDirection.Input, False, CType(7, Byte), CType(2, Byte), "SAL", System.Data.DataRowVersion.Original, Nothing))
        '
        'frmSamp0611
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.dgrdEmp)
        Me.Menu = Me.mnuSamp0601
        Me.Name = "frmSamp0611"
        Me.Text = "Sample 06-11"
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgrdEmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
