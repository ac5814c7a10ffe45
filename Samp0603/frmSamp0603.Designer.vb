Imports Oracle.DataAccess.Client

Partial Public Class frmSamp0603
    Inherits System.Windows.Forms.Form

    Friend WithEvents dsEmp As DataSet
    Friend WithEvents mnuSamp0603 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents dgrdEmp As System.Windows.Forms.DataGrid
    Friend WithEvents tmrLoad As System.Windows.Forms.Timer
    Friend WithEvents OracleDataAdapter1 As OracleDataAdapter
    Friend WithEvents OracleCommand1 As OracleCommand
    Friend WithEvents OracleConnection1 As OracleConnection
    Friend WithEvents OracleCommand2 As OracleCommand
    Friend WithEvents OracleCommand3 As OracleCommand
    Friend WithEvents OracleCommand4 As OracleCommand
#Region " Windows フォーム デザイナで必要です。 "
    ''' <summary>
    ''' 必要なデザイナ変数です。
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 使用されているリソースを解放します。
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナはこのメソッドを必要とします。
    ''' <summary>
    ''' デザイナでサポートされているメソッドです。
    ''' メソッドの内容をコード エディタで変更する場合、
    ''' Windows フォーム デザイナで
    ''' 変更される可能性があります。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim OracleParameter1 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter8 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter9 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter10 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter11 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter2 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter12 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter13 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter14 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter15 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter3 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter16 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter17 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter18 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter19 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter20 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter21 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter22 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter23 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter24 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter4 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter5 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter6 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter27 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter28 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter29 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter30 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter31 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter32 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter33 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter25 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter7 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter26 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter35 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter36 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter37 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter38 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter39 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter40 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter41 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter42 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter43 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter44 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter45 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter46 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Dim OracleParameter47 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter
        Me.dsEmp = New System.Data.DataSet
        Me.mnuSamp0603 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileSave = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.dgrdEmp = New System.Windows.Forms.DataGrid
        Me.tmrLoad = New System.Windows.Forms.Timer(Me.components)
        Me.OracleDataAdapter1 = New Oracle.DataAccess.Client.OracleDataAdapter
        Me.OracleCommand4 = New Oracle.DataAccess.Client.OracleCommand
        Me.OracleConnection1 = New Oracle.DataAccess.Client.OracleConnection
        Me.OracleCommand2 = New Oracle.DataAccess.Client.OracleCommand
        Me.OracleCommand1 = New Oracle.DataAccess.Client.OracleCommand
        Me.OracleCommand3 = New Oracle.DataAccess.Client.OracleCommand
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgrdEmp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsEmp
        '
        Me.dsEmp.DataSetName = "NewDataSet"
        Me.dsEmp.Locale = New System.Globalization.CultureInfo("ja-JP")
        '
        'mnuSamp0603
        '
        Me.mnuSamp0603.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile})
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
        'dgrdEmp
        '
        Me.dgrdEmp.DataMember = ""
        Me.dgrdEmp.DataSource = Me.dsEmp
        Me.dgrdEmp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgrdEmp.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgrdEmp.Location = New System.Drawing.Point(0, 0)
        Me.dgrdEmp.Name = "dgrdEmp"
        Me.dgrdEmp.Size = New System.Drawing.Size(292, 266)
        Me.dgrdEmp.TabIndex = 1
        '
        'tmrLoad
        '
        Me.tmrLoad.Interval = 1
        '
        'OracleDataAdapter1
        '
        Me.OracleDataAdapter1.DeleteCommand = Me.OracleCommand4
        Me.OracleDataAdapter1.InsertCommand = Me.OracleCommand2
        Me.OracleDataAdapter1.SelectCommand = Me.OracleCommand1
        Me.OracleDataAdapter1.UpdateCommand = Me.OracleCommand3
        '
        'OracleCommand4
        '
        Me.OracleCommand4.CommandText = "DELETE FROM ""SCOTT"".""EMP"" WHERE ""EMPNO""=:1 AND ((:2 = 1 AND ""ENAME"" IS NULL) OR" & _
        " ""ENAME""=:3) AND ((:4 = 1 AND ""JOB"" IS NULL) OR ""JOB""=:5) AND ((:6 = 1 AND ""M" & _
        "GR"" IS NULL) OR ""MGR""=:7) AND ((:8 = 1 AND ""HIREDATE"" IS NULL) OR ""HIREDATE""" & _
        "=:9) AND ((:10 = 1 AND ""SAL"" IS NULL) OR ""SAL""=:11) AND ((:12 = 1 AND ""COMM""" & _
        " IS NULL) OR ""COMM""=:13) AND ((:14 = 1 AND ""DEPTNO"" IS NULL) OR ""DEPTNO""=:15)" & _
        ""
        Me.OracleCommand4.Connection = Me.OracleConnection1
        OracleParameter1.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter1.ParameterName = ""
        OracleParameter1.SourceColumn = "EMPNO"
        OracleParameter1.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter8.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter8.ParameterName = ""
        OracleParameter8.SourceColumn = "ENAME"
        OracleParameter8.SourceColumnNullMapping = True
        OracleParameter8.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter9.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter9.ParameterName = ""
        OracleParameter9.SourceColumn = "ENAME"
        OracleParameter9.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter10.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter10.ParameterName = ""
        OracleParameter10.SourceColumn = "JOB"
        OracleParameter10.SourceColumnNullMapping = True
        OracleParameter10.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter11.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter11.ParameterName = ""
        OracleParameter11.SourceColumn = "JOB"
        OracleParameter11.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter2.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter2.ParameterName = ""
        OracleParameter2.SourceColumn = "MGR"
        OracleParameter2.SourceColumnNullMapping = True
        OracleParameter2.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter12.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter12.ParameterName = ""
        OracleParameter12.SourceColumn = "MGR"
        OracleParameter12.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter13.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter13.ParameterName = ""
        OracleParameter13.SourceColumn = "HIREDATE"
        OracleParameter13.SourceColumnNullMapping = True
        OracleParameter13.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter14.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter14.ParameterName = ""
        OracleParameter14.SourceColumn = "HIREDATE"
        OracleParameter14.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter15.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter15.ParameterName = ""
        OracleParameter15.SourceColumn = "SAL"
        OracleParameter15.SourceColumnNullMapping = True
        OracleParameter15.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter3.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter3.ParameterName = ""
        OracleParameter3.SourceColumn = "SAL"
        OracleParameter3.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter16.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter16.ParameterName = ""
        OracleParameter16.SourceColumn = "COMM"
        OracleParameter16.SourceColumnNullMapping = True
        OracleParameter16.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter17.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter17.ParameterName = ""
        OracleParameter17.SourceColumn = "COMM"
        OracleParameter17.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter18.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter18.ParameterName = ""
        OracleParameter18.SourceColumn = "DEPTNO"
        OracleParameter18.SourceColumnNullMapping = True
        OracleParameter18.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter19.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter19.ParameterName = ""
        OracleParameter19.SourceColumn = "DEPTNO"
        OracleParameter19.SourceVersion = System.Data.DataRowVersion.Original
        Me.OracleCommand4.Parameters.Add(OracleParameter1)
        Me.OracleCommand4.Parameters.Add(OracleParameter8)
        Me.OracleCommand4.Parameters.Add(OracleParameter9)
        Me.OracleCommand4.Parameters.Add(OracleParameter10)
        Me.OracleCommand4.Parameters.Add(OracleParameter11)
        Me.OracleCommand4.Parameters.Add(OracleParameter2)
        Me.OracleCommand4.Parameters.Add(OracleParameter12)
        Me.OracleCommand4.Parameters.Add(OracleParameter13)
        Me.OracleCommand4.Parameters.Add(OracleParameter14)
        Me.OracleCommand4.Parameters.Add(OracleParameter15)
        Me.OracleCommand4.Parameters.Add(OracleParameter3)
        Me.OracleCommand4.Parameters.Add(OracleParameter16)
        Me.OracleCommand4.Parameters.Add(OracleParameter17)
        Me.OracleCommand4.Parameters.Add(OracleParameter18)
        Me.OracleCommand4.Parameters.Add(OracleParameter19)
        '
        'OracleConnection1
        '
        Me.OracleConnection1.ConnectionString = "User Id=scott;Data Source=SAMPLEDB.EXAMPLE;Persist Security Info=true;"
        '
        'OracleCommand2
        '
        Me.OracleCommand2.CommandText = "INSERT INTO ""SCOTT"".""EMP""( ""EMPNO"", ""ENAME"", ""JOB"", ""MGR"", ""HIREDATE"", ""SAL""" & _
        ", ""COMM"", ""DEPTNO"") VALUES ( :1, :2, :3, :4, :5, :6, :7, :8)"
        Me.OracleCommand2.Connection = Me.OracleConnection1
        OracleParameter4.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter4.ParameterName = ""
        OracleParameter4.SourceColumn = "EMPNO"
        OracleParameter5.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter5.ParameterName = ""
        OracleParameter5.SourceColumn = "ENAME"
        OracleParameter6.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter6.ParameterName = ""
        OracleParameter6.SourceColumn = "JOB"
        OracleParameter27.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter27.ParameterName = ""
        OracleParameter27.SourceColumn = "MGR"
        OracleParameter28.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter28.ParameterName = ""
        OracleParameter28.SourceColumn = "HIREDATE"
        OracleParameter29.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter29.ParameterName = ""
        OracleParameter29.SourceColumn = "SAL"
        OracleParameter30.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter30.ParameterName = ""
        OracleParameter30.SourceColumn = "COMM"
        OracleParameter31.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter31.ParameterName = ""
        OracleParameter31.SourceColumn = "DEPTNO"
        Me.OracleCommand2.Parameters.Add(OracleParameter4)
        Me.OracleCommand2.Parameters.Add(OracleParameter5)
        Me.OracleCommand2.Parameters.Add(OracleParameter6)
        Me.OracleCommand2.Parameters.Add(OracleParameter27)
        Me.OracleCommand2.Parameters.Add(OracleParameter28)
        Me.OracleCommand2.Parameters.Add(OracleParameter29)
        Me.OracleCommand2.Parameters.Add(OracleParameter30)
        Me.OracleCommand2.Parameters.Add(OracleParameter31)
        '
        'OracleCommand1
        '
        Me.OracleCommand1.CommandText = "SELECT * FROM SCOTT.EMP"
        Me.OracleCommand1.Connection = Me.OracleConnection1
        '
        'OracleCommand3
        '
        Me.OracleCommand3.CommandText = "UPDATE ""SCOTT"".""EMP"" SET ""EMPNO""=:1, ""ENAME""=:2, ""JOB""=:3, ""MGR""=:4, ""HIRED" & _
        "ATE""=:5, ""SAL""=:6, ""COMM""=:7, ""DEPTNO""=:8 WHERE ""EMPNO""=:9 AND ((:10 = 1 A" & _
        "ND ""ENAME"" IS NULL) OR ""ENAME""=:11) AND ((:12 = 1 AND ""JOB"" IS NULL) OR ""JOB""=:" & _
        "13) AND ((:14 = 1 AND ""MGR"" IS NULL) OR ""MGR""=:15) AND ((:16 = 1 AND ""HIREDATE"" " & _
        "IS NULL) OR ""HIREDATE""=:17) AND ((:18 = 1 AND ""SAL"" IS NULL) OR ""SAL""=:19) AND" & _
        " ((:20 = 1 AND ""COMM"" IS NULL) OR ""COMM""=:21) AND ((:22 = 1 AND ""DEPTNO"" IS NUL" & _
        "L) OR ""DEPTNO""=:23)"
        Me.OracleCommand3.Connection = Me.OracleConnection1
        OracleParameter20.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter20.ParameterName = ""
        OracleParameter20.SourceColumn = "EMPNO"
        OracleParameter21.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter21.ParameterName = ""
        OracleParameter21.SourceColumn = "ENAME"
        OracleParameter22.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter22.ParameterName = ""
        OracleParameter22.SourceColumn = "JOB"
        OracleParameter23.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter23.ParameterName = ""
        OracleParameter23.SourceColumn = "MGR"
        OracleParameter24.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter24.ParameterName = ""
        OracleParameter24.SourceColumn = "HIREDATE"
        OracleParameter25.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter25.ParameterName = ""
        OracleParameter25.SourceColumn = "SAL"
        OracleParameter7.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter7.ParameterName = ""
        OracleParameter7.SourceColumn = "COMM"
        OracleParameter26.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter26.ParameterName = ""
        OracleParameter26.SourceColumn = "DEPTNO"
        OracleParameter35.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter35.ParameterName = ""
        OracleParameter35.SourceColumn = "EMPNO"
        OracleParameter35.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter36.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter36.ParameterName = ""
        OracleParameter36.SourceColumn = "ENAME"
        OracleParameter36.SourceColumnNullMapping = True
        OracleParameter36.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter37.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter37.ParameterName = ""
        OracleParameter37.SourceColumn = "ENAME"
        OracleParameter37.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter38.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter38.ParameterName = ""
        OracleParameter38.SourceColumn = "JOB"
        OracleParameter38.SourceColumnNullMapping = True
        OracleParameter38.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter39.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter39.ParameterName = ""
        OracleParameter39.SourceColumn = "JOB"
        OracleParameter39.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter40.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter40.ParameterName = ""
        OracleParameter40.SourceColumn = "MGR"
        OracleParameter40.SourceColumnNullMapping = True
        OracleParameter40.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter41.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter41.ParameterName = ""
        OracleParameter41.SourceColumn = "MGR"
        OracleParameter41.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter42.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter42.ParameterName = ""
        OracleParameter42.SourceColumn = "HIREDATE"
        OracleParameter42.SourceColumnNullMapping = True
        OracleParameter42.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter43.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Date
        OracleParameter43.ParameterName = ""
        OracleParameter43.SourceColumn = "HIREDATE"
        OracleParameter43.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter44.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter44.ParameterName = ""
        OracleParameter44.SourceColumn = "SAL"
        OracleParameter44.SourceColumnNullMapping = True
        OracleParameter44.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter45.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter45.ParameterName = ""
        OracleParameter45.SourceColumn = "SAL"
        OracleParameter45.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter46.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter46.ParameterName = ""
        OracleParameter46.SourceColumn = "COMM"
        OracleParameter46.SourceColumnNullMapping = True
        OracleParameter46.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter47.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Single
        OracleParameter47.ParameterName = ""
        OracleParameter47.SourceColumn = "COMM"
        OracleParameter47.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter32.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int32
        OracleParameter32.ParameterName = ""
        OracleParameter32.SourceColumn = "DEPTNO"
        OracleParameter32.SourceColumnNullMapping = True
        OracleParameter32.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter33.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Int16
        OracleParameter33.ParameterName = ""
        OracleParameter33.SourceColumn = "DEPTNO"
        OracleParameter33.SourceVersion = System.Data.DataRowVersion.Original
        Me.OracleCommand3.Parameters.Add(OracleParameter20)
        Me.OracleCommand3.Parameters.Add(OracleParameter21)
        Me.OracleCommand3.Parameters.Add(OracleParameter22)
        Me.OracleCommand3.Parameters.Add(OracleParameter23)
        Me.OracleCommand3.Parameters.Add(OracleParameter24)
        Me.OracleCommand3.Parameters.Add(OracleParameter25)
        Me.OracleCommand3.Parameters.Add(OracleParameter7)
        Me.OracleCommand3.Parameters.Add(OracleParameter26)
        Me.OracleCommand3.Parameters.Add(OracleParameter35)
        Me.OracleCommand3.Parameters.Add(OracleParameter36)
        Me.OracleCommand3.Parameters.Add(OracleParameter37)
        Me.OracleCommand3.Parameters.Add(OracleParameter38)
        Me.OracleCommand3.Parameters.Add(OracleParameter39)
        Me.OracleCommand3.Parameters.Add(OracleParameter40)
        Me.OracleCommand3.Parameters.Add(OracleParameter41)
        Me.OracleCommand3.Parameters.Add(OracleParameter42)
        Me.OracleCommand3.Parameters.Add(OracleParameter43)
        Me.OracleCommand3.Parameters.Add(OracleParameter44)
        Me.OracleCommand3.Parameters.Add(OracleParameter45)
        Me.OracleCommand3.Parameters.Add(OracleParameter46)
        Me.OracleCommand3.Parameters.Add(OracleParameter47)
        Me.OracleCommand3.Parameters.Add(OracleParameter32)
        Me.OracleCommand3.Parameters.Add(OracleParameter33)
        '
        'frmSamp0603
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.dgrdEmp)
        Me.Menu = Me.mnuSamp0603
        Me.Name = "frmSamp0603"
        Me.Text = "Sample 06-03"
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgrdEmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
