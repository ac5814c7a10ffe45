Partial Public Class frmSamp0602
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナーで生成されたコード "

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents tmrLoad As System.Windows.Forms.Timer
    Friend WithEvents odpEmp As Oracle.DataAccess.Client.OracleDataAdapter
    Friend WithEvents dsEmp As System.Data.DataSet
    Friend WithEvents dgrdEmp As System.Windows.Forms.DataGrid
    Friend WithEvents odpCmdSel As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents odpCmdIns As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents odpCmdUpd As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents odpCmdDel As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents mnuSamp0601 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim OracleParameter1 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter6 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter7 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter8 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter9 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter10 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter11 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter12 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter13 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter14 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter15 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter16 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter17 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter18 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter19 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter20 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter21 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter22 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter2 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter23 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter24 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter25 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter26 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter27 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter28 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter29 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter30 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter31 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter32 As Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter3 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter4 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter5 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter6 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter7 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter8 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter9 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter10 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter11 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter12 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter13 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter14 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter15 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter16 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter17 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter18 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter19 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter20 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter21 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter22 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter23 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter24 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter25 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter26 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter27 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter28 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter29 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter30 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter31 = New Oracle.DataAccess.Client.OracleParameter
        OracleParameter32 = New Oracle.DataAccess.Client.OracleParameter
        Me.tmrLoad = New System.Windows.Forms.Timer(Me.components)
        Me.odpEmp = New Oracle.DataAccess.Client.OracleDataAdapter
        Me.odpCmdDel = New Oracle.DataAccess.Client.OracleCommand
        Me.odpCmdIns = New Oracle.DataAccess.Client.OracleCommand
        Me.odpCmdSel = New Oracle.DataAccess.Client.OracleCommand
        Me.odpCmdUpd = New Oracle.DataAccess.Client.OracleCommand
        Me.dsEmp = New System.Data.DataSet
        Me.dgrdEmp = New System.Windows.Forms.DataGrid
        Me.mnuSamp0601 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileSave = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgrdEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrLoad
        '
        Me.tmrLoad.Interval = 1
        '
        'odpEmp
        '
        Me.odpEmp.DeleteCommand = Me.odpCmdDel
        Me.odpEmp.InsertCommand = Me.odpCmdIns
        Me.odpEmp.SelectCommand = Me.odpCmdSel
        Me.odpEmp.UpdateCommand = Me.odpCmdUpd
        '
        'odpCmdDel
        '
        Me.odpCmdDel.BindByName = True
        Me.odpCmdDel.CommandText = "DELETE FROM EMP WHERE EMPNO=:1 AND (ENAME    = :2 OR (:2 IS NULL AND ENAME IS " & _
        "NULL)) AND (JOB      = :3 OR (:3 IS NULL AND JOB IS NULL)) AND (MGR      = :4 OR " & _
        "(:4 IS NULL AND MGR IS NULL)) AND (HIREDATE = :5 OR (:5 IS NULL AND HIREDATE IS " & _
        "NULL)) AND (SAL      = :6 OR (:6 IS NULL AND SAL IS NULL)) AND (COMM     = :7 OR " & _
        "(:7 IS NULL AND COMM IS NULL)) AND (DEPTNO   = :8 OR (:8 IS NULL AND DEPTNO IS N" & _
        "ULL)) "
        OracleParameter1.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter1.ParameterName = "1"
        OracleParameter1.SourceColumn = "EMPNO"
        OracleParameter1.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter2.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter2.ParameterName = "2"
        OracleParameter2.SourceColumn = "ENAME"
        OracleParameter2.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter3.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter3.ParameterName = "3"
        OracleParameter3.SourceColumn = "JOB"
        OracleParameter3.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter4.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter4.ParameterName = "4"
        OracleParameter4.SourceColumn = "MGR"
        OracleParameter4.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter5.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter5.ParameterName = "5"
        OracleParameter5.SourceColumn = "HIREDATE"
        OracleParameter5.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter6.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter6.ParameterName = "6"
        OracleParameter6.SourceColumn = "SAL"
        OracleParameter6.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter7.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter7.ParameterName = "7"
        OracleParameter7.SourceColumn = "COMM"
        OracleParameter7.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter8.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter8.ParameterName = "8"
        OracleParameter8.SourceColumn = "DEPTNO"
        OracleParameter8.SourceVersion = System.Data.DataRowVersion.Original
        Me.odpCmdDel.Parameters.Add(OracleParameter1)
        Me.odpCmdDel.Parameters.Add(OracleParameter2)
        Me.odpCmdDel.Parameters.Add(OracleParameter3)
        Me.odpCmdDel.Parameters.Add(OracleParameter4)
        Me.odpCmdDel.Parameters.Add(OracleParameter5)
        Me.odpCmdDel.Parameters.Add(OracleParameter6)
        Me.odpCmdDel.Parameters.Add(OracleParameter7)
        Me.odpCmdDel.Parameters.Add(OracleParameter8)
        '
        'odpCmdIns
        '
        Me.odpCmdIns.CommandText = "INSERT INTO ""EMP""( ""EMPNO"", ""ENAME"", ""JOB"", ""MGR"", ""HIREDATE"", ""SAL"", ""COMM" & _
        """, ""DEPTNO"") VALUES ( :1, :2, :3, :4, :5, :6, :7, :8)"
        OracleParameter9.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter9.ParameterName = ""
        OracleParameter9.SourceColumn = "EMPNO"
        OracleParameter10.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter10.ParameterName = ""
        OracleParameter10.SourceColumn = "ENAME"
        OracleParameter11.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter11.ParameterName = ""
        OracleParameter11.SourceColumn = "JOB"
        OracleParameter12.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter12.ParameterName = ""
        OracleParameter12.SourceColumn = "MGR"
        OracleParameter13.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter13.ParameterName = ""
        OracleParameter13.SourceColumn = "HIREDATE"
        OracleParameter14.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter14.ParameterName = ""
        OracleParameter14.SourceColumn = "SAL"
        OracleParameter15.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter15.ParameterName = ""
        OracleParameter15.SourceColumn = "COMM"
        OracleParameter16.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter16.ParameterName = ""
        OracleParameter16.SourceColumn = "DEPTNO"
        Me.odpCmdIns.Parameters.Add(OracleParameter9)
        Me.odpCmdIns.Parameters.Add(OracleParameter10)
        Me.odpCmdIns.Parameters.Add(OracleParameter11)
        Me.odpCmdIns.Parameters.Add(OracleParameter12)
        Me.odpCmdIns.Parameters.Add(OracleParameter13)
        Me.odpCmdIns.Parameters.Add(OracleParameter14)
        Me.odpCmdIns.Parameters.Add(OracleParameter15)
        Me.odpCmdIns.Parameters.Add(OracleParameter16)
        '
        'odpCmdSel
        '
        Me.odpCmdSel.CommandText = "SELECT * FROM EMP"
        '
        'odpCmdUpd
        '
        Me.odpCmdUpd.BindByName = True
        Me.odpCmdUpd.CommandText = "UPDATE EMP SET EMPNO=:1, ENAME=:2, JOB=:3, MGR=:4, HIREDATE=:5, SAL=:6, COMM=:7, " & _
        "DEPTNO=:8 WHERE EMPNO=:9 AND (ENAME    = :10 OR (:10 IS NULL AND ENAME IS " & _
            "NULL)) AND (JOB      = :11 OR (:11 IS NULL AND JOB IS NULL)) AND (MGR      =" & _
            " :12 OR (:12 IS NULL AND MGR IS NULL)) AND (HIREDATE = :13 OR (:13 IS NULL AND" & _
            " HIREDATE IS NULL)) AND (SAL      = :14 OR (:14 IS NULL AND SAL IS NULL)) AND " & _
            "(COMM     = :15 OR (:15 IS NULL AND COMM IS NULL)) AND (DEPTNO   = :16 OR " & _
            "(:16 IS NULL AND DEPTNO IS NULL)) "
        OracleParameter17.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter17.ParameterName = "1"
        OracleParameter17.SourceColumn = "EMPNO"
        OracleParameter18.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter18.ParameterName = "2"
        OracleParameter18.SourceColumn = "ENAME"
        OracleParameter19.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter19.ParameterName = "3"
        OracleParameter19.SourceColumn = "JOB"
        OracleParameter20.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter20.ParameterName = "4"
        OracleParameter20.SourceColumn = "MGR"
        OracleParameter21.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter21.ParameterName = "5"
        OracleParameter21.SourceColumn = "HIREDATE"
        OracleParameter22.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter22.ParameterName = "6"
        OracleParameter22.SourceColumn = "SAL"
        OracleParameter23.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter23.ParameterName = "7"
        OracleParameter23.SourceColumn = "COMM"
        OracleParameter24.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter24.ParameterName = "8"
        OracleParameter24.SourceColumn = "DEPTNO"
        OracleParameter25.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter25.ParameterName = "9"
        OracleParameter25.SourceColumn = "EMPNO"
        OracleParameter25.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter26.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter26.ParameterName = "10"
        OracleParameter26.SourceColumn = "ENAME"
        OracleParameter26.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter27.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter27.ParameterName = "11"
        OracleParameter27.SourceColumn = "JOB"
        OracleParameter27.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter28.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter28.ParameterName = "12"
        OracleParameter28.SourceColumn = "MGR"
        OracleParameter28.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter29.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter29.ParameterName = "13"
        OracleParameter29.SourceColumn = "HIREDATE"
        OracleParameter29.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter30.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter30.ParameterName = "14"
        OracleParameter30.SourceColumn = "SAL"
        OracleParameter30.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter31.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter31.ParameterName = "15"
        OracleParameter31.SourceColumn = "COMM"
        OracleParameter31.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter32.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter32.ParameterName = "16"
        OracleParameter32.SourceColumn = "DEPTNO"
        OracleParameter32.SourceVersion = System.Data.DataRowVersion.Original
        Me.odpCmdUpd.Parameters.Add(OracleParameter17)
        Me.odpCmdUpd.Parameters.Add(OracleParameter18)
        Me.odpCmdUpd.Parameters.Add(OracleParameter19)
        Me.odpCmdUpd.Parameters.Add(OracleParameter20)
        Me.odpCmdUpd.Parameters.Add(OracleParameter21)
        Me.odpCmdUpd.Parameters.Add(OracleParameter22)
        Me.odpCmdUpd.Parameters.Add(OracleParameter23)
        Me.odpCmdUpd.Parameters.Add(OracleParameter24)
        Me.odpCmdUpd.Parameters.Add(OracleParameter25)
        Me.odpCmdUpd.Parameters.Add(OracleParameter26)
        Me.odpCmdUpd.Parameters.Add(OracleParameter27)
        Me.odpCmdUpd.Parameters.Add(OracleParameter28)
        Me.odpCmdUpd.Parameters.Add(OracleParameter29)
        Me.odpCmdUpd.Parameters.Add(OracleParameter30)
        Me.odpCmdUpd.Parameters.Add(OracleParameter31)
        Me.odpCmdUpd.Parameters.Add(OracleParameter32)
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
        'frmSamp0602
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.dgrdEmp)
        Me.Menu = Me.mnuSamp0601
        Me.Name = "frmSamp0602"
        Me.Text = "Sample 06-02"
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgrdEmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
