Partial Public Class frmSamp0601
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナ生成コード "

    ' フォームは基底クラスを上書きしてコンポーネント一覧を
    ' クリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tmrLoad As System.Windows.Forms.Timer
    Friend WithEvents odpEmp As Oracle.DataAccess.Client.OracleDataAdapter
    Friend WithEvents dsEmp As System.Data.DataSet
    Friend WithEvents dgrdEmp As System.Windows.Forms.DataGrid
    Friend WithEvents odpCmdSel As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents odpCmdIns As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents odpCmdUpd As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents odpCmdDel As Oracle.DataAccess.Client.OracleCommand
    Friend WithEvents mnuSamp0601 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents odpConn As Oracle.DataAccess.Client.OracleConnection
    '-----------------------------------------------------------------
    ' NOTE: このプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して修正してください。
    ' コード エディタを使って修正しないでください。
    '-----------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim OracleParameter1 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter2 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter3 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter4 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter5 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter6 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter7 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter8 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter9 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter10 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter11 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter12 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter13 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter14 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter15 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter16 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter17 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter18 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter19 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter20 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter21 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter22 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter23 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter24 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter25 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter26 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter27 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter28 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter29 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter30 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter31 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter32 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter33 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter34 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter35 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter36 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter37 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter38 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter39 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter40 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter41 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter42 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter43 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter44 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter45 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Dim OracleParameter46 As Oracle.DataAccess.Client.OracleParameter = New Oracle.DataAccess.Client.OracleParameter()
        Me.tmrLoad = New System.Windows.Forms.Timer(Me.components)
        Me.odpEmp = New Oracle.DataAccess.Client.OracleDataAdapter()
        Me.odpCmdDel = New Oracle.DataAccess.Client.OracleCommand()
        Me.odpCmdIns = New Oracle.DataAccess.Client.OracleCommand()
        Me.odpCmdSel = New Oracle.DataAccess.Client.OracleCommand()
        Me.odpCmdUpd = New Oracle.DataAccess.Client.OracleCommand()
        Me.dsEmp = New System.Data.DataSet()
        Me.dgrdEmp = New System.Windows.Forms.DataGrid()
        Me.mnuSamp0601 = New System.Windows.Forms.MainMenu()
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuFileSave = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.mnuFileExit = New System.Windows.Forms.MenuItem()
        Me.odpConn = New Oracle.DataAccess.Client.OracleConnection()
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
        Me.odpCmdDel.CommandText = "DELETE FROM ""EMP"" WHERE ""EMPNO""=:1 AND ((:2 = 1 AND ""ENAME"" IS NULL) OR ""ENAME""" & _
        "=:3) AND ((:4 = 1 AND ""JOB"" IS NULL) OR ""JOB""=:5) AND ((:6 = 1 AND ""MGR"" IS NUL" & _
        "L) OR ""MGR""=:7) AND ((:8 = 1 AND ""HIREDATE"" IS NULL) OR ""HIREDATE""=:9) AND ((:" & _
        "10 = 1 AND ""SAL"" IS NULL) OR ""SAL""=:11) AND ((:12 = 1 AND ""COMM"" IS NULL) OR """ & _
        "COMM""=:13) AND ((:14 = 1 AND ""DEPTNO"" IS NULL) OR ""DEPTNO""=:15)"
        Me.odpCmdDel.Connection = Me.odpConn
        OracleParameter1.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter1.ParameterName = ""
        OracleParameter1.SourceColumn = "EMPNO"
        OracleParameter1.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter2.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter2.ParameterName = ""
        OracleParameter2.SourceColumn = "ENAME"
        OracleParameter2.SourceColumnNullMapping = True
        OracleParameter2.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter3.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter3.ParameterName = ""
        OracleParameter3.SourceColumn = "ENAME"
        OracleParameter3.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter4.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter4.ParameterName = ""
        OracleParameter4.SourceColumn = "JOB"
        OracleParameter4.SourceColumnNullMapping = True
        OracleParameter4.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter5.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter5.ParameterName = ""
        OracleParameter5.SourceColumn = "JOB"
        OracleParameter5.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter6.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter6.ParameterName = ""
        OracleParameter6.SourceColumn = "MGR"
        OracleParameter6.SourceColumnNullMapping = True
        OracleParameter6.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter7.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter7.ParameterName = ""
        OracleParameter7.SourceColumn = "MGR"
        OracleParameter7.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter8.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter8.ParameterName = ""
        OracleParameter8.SourceColumn = "HIREDATE"
        OracleParameter8.SourceColumnNullMapping = True
        OracleParameter8.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter9.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Date]
        OracleParameter9.ParameterName = ""
        OracleParameter9.SourceColumn = "HIREDATE"
        OracleParameter9.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter10.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter10.ParameterName = ""
        OracleParameter10.SourceColumn = "SAL"
        OracleParameter10.SourceColumnNullMapping = True
        OracleParameter10.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter11.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter11.ParameterName = ""
        OracleParameter11.SourceColumn = "SAL"
        OracleParameter11.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter12.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter12.ParameterName = ""
        OracleParameter12.SourceColumn = "COMM"
        OracleParameter12.SourceColumnNullMapping = True
        OracleParameter12.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter13.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter13.ParameterName = ""
        OracleParameter13.SourceColumn = "COMM"
        OracleParameter13.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter14.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter14.ParameterName = ""
        OracleParameter14.SourceColumn = "DEPTNO"
        OracleParameter14.SourceColumnNullMapping = True
        OracleParameter14.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter15.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter15.ParameterName = ""
        OracleParameter15.SourceColumn = "DEPTNO"
        OracleParameter15.SourceVersion = System.Data.DataRowVersion.Original
        Me.odpCmdDel.Parameters.Add(OracleParameter1)
        Me.odpCmdDel.Parameters.Add(OracleParameter2)
        Me.odpCmdDel.Parameters.Add(OracleParameter3)
        Me.odpCmdDel.Parameters.Add(OracleParameter4)
        Me.odpCmdDel.Parameters.Add(OracleParameter5)
        Me.odpCmdDel.Parameters.Add(OracleParameter6)
        Me.odpCmdDel.Parameters.Add(OracleParameter7)
        Me.odpCmdDel.Parameters.Add(OracleParameter8)
        Me.odpCmdDel.Parameters.Add(OracleParameter9)
        Me.odpCmdDel.Parameters.Add(OracleParameter10)
        Me.odpCmdDel.Parameters.Add(OracleParameter11)
        Me.odpCmdDel.Parameters.Add(OracleParameter12)
        Me.odpCmdDel.Parameters.Add(OracleParameter13)
        Me.odpCmdDel.Parameters.Add(OracleParameter14)
        Me.odpCmdDel.Parameters.Add(OracleParameter15)
        '
        'odpCmdIns
        '
        Me.odpCmdIns.CommandText = "INSERT INTO ""EMP""( ""EMPNO"", ""ENAME"", ""JOB"", ""MGR"", ""HIREDATE"", ""SAL"", ""COMM"", ""D" & _
        "EPTNO"") VALUES ( :1, :2, :3, :4, :5, :6, :7, :8)"
        Me.odpCmdIns.Connection = Me.odpConn
        OracleParameter16.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter16.ParameterName = ""
        OracleParameter16.SourceColumn = "EMPNO"
        OracleParameter17.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter17.ParameterName = ""
        OracleParameter17.SourceColumn = "ENAME"
        OracleParameter18.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter18.ParameterName = ""
        OracleParameter18.SourceColumn = "JOB"
        OracleParameter19.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter19.ParameterName = ""
        OracleParameter19.SourceColumn = "MGR"
        OracleParameter20.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Date]
        OracleParameter20.ParameterName = ""
        OracleParameter20.SourceColumn = "HIREDATE"
        OracleParameter21.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter21.ParameterName = ""
        OracleParameter21.SourceColumn = "SAL"
        OracleParameter22.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter22.ParameterName = ""
        OracleParameter22.SourceColumn = "COMM"
        OracleParameter23.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter23.ParameterName = ""
        OracleParameter23.SourceColumn = "DEPTNO"
        Me.odpCmdIns.Parameters.Add(OracleParameter16)
        Me.odpCmdIns.Parameters.Add(OracleParameter17)
        Me.odpCmdIns.Parameters.Add(OracleParameter18)
        Me.odpCmdIns.Parameters.Add(OracleParameter19)
        Me.odpCmdIns.Parameters.Add(OracleParameter20)
        Me.odpCmdIns.Parameters.Add(OracleParameter21)
        Me.odpCmdIns.Parameters.Add(OracleParameter22)
        Me.odpCmdIns.Parameters.Add(OracleParameter23)
        '
        'odpCmdSel
        '
        Me.odpCmdSel.CommandText = "SELECT * FROM EMP"
        Me.odpCmdSel.Connection = Me.odpConn
        '
        'odpCmdUpd
        '
        Me.odpCmdUpd.CommandText = "UPDATE ""EMP"" SET ""EMPNO""=:1, ""ENAME""=:2, ""JOB""=:3, ""MGR""=:4, ""HIREDATE""=:5," & _
        " ""SAL""=:6, ""COMM""=:7, ""DEPTNO""=:8 WHERE ""EMPNO""=:9 AND ((:10 = 1 AND ""ENAM" & _
        "E"" IS NULL) OR ""ENAME""=:11) AND ((:12 = 1 AND ""JOB"" IS NULL) OR ""JOB""=:13) AND" & _
        " ((:14 = 1 AND ""MGR"" IS NULL) OR ""MGR""=:15) AND ((:16 = 1 AND ""HIREDATE"" IS NUL" & _
        "L) OR ""HIREDATE""=:17) AND ((:18 = 1 AND ""SAL"" IS NULL) OR ""SAL""=:19) AND ((:20" & _
        " = 1 AND ""COMM"" IS NULL) OR ""COMM""=:21) AND ((:22 = 1 AND ""DEPTNO"" IS NULL) OR " & _
        """DEPTNO""=:23)"
        Me.odpCmdUpd.Connection = Me.odpConn
        OracleParameter24.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter24.ParameterName = ""
        OracleParameter24.SourceColumn = "EMPNO"
        OracleParameter25.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter25.ParameterName = ""
        OracleParameter25.SourceColumn = "ENAME"
        OracleParameter26.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter26.ParameterName = ""
        OracleParameter26.SourceColumn = "JOB"
        OracleParameter27.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter27.ParameterName = ""
        OracleParameter27.SourceColumn = "MGR"
        OracleParameter28.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Date]
        OracleParameter28.ParameterName = ""
        OracleParameter28.SourceColumn = "HIREDATE"
        OracleParameter29.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter29.ParameterName = ""
        OracleParameter29.SourceColumn = "SAL"
        OracleParameter30.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter30.ParameterName = ""
        OracleParameter30.SourceColumn = "COMM"
        OracleParameter31.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter31.ParameterName = ""
        OracleParameter31.SourceColumn = "DEPTNO"
        OracleParameter32.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter32.ParameterName = ""
        OracleParameter32.SourceColumn = "EMPNO"
        OracleParameter32.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter33.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter33.ParameterName = ""
        OracleParameter33.SourceColumn = "ENAME"
        OracleParameter33.SourceColumnNullMapping = True
        OracleParameter33.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter34.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter34.ParameterName = ""
        OracleParameter34.SourceColumn = "ENAME"
        OracleParameter34.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter35.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter35.ParameterName = ""
        OracleParameter35.SourceColumn = "JOB"
        OracleParameter35.SourceColumnNullMapping = True
        OracleParameter35.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter36.OracleDbType = Oracle.DataAccess.Client.OracleDbType.Varchar2
        OracleParameter36.ParameterName = ""
        OracleParameter36.SourceColumn = "JOB"
        OracleParameter36.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter37.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter37.ParameterName = ""
        OracleParameter37.SourceColumn = "MGR"
        OracleParameter37.SourceColumnNullMapping = True
        OracleParameter37.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter38.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter38.ParameterName = ""
        OracleParameter38.SourceColumn = "MGR"
        OracleParameter38.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter39.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter39.ParameterName = ""
        OracleParameter39.SourceColumn = "HIREDATE"
        OracleParameter39.SourceColumnNullMapping = True
        OracleParameter39.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter40.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Date]
        OracleParameter40.ParameterName = ""
        OracleParameter40.SourceColumn = "HIREDATE"
        OracleParameter40.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter41.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter41.ParameterName = ""
        OracleParameter41.SourceColumn = "SAL"
        OracleParameter41.SourceColumnNullMapping = True
        OracleParameter41.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter42.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter42.ParameterName = ""
        OracleParameter42.SourceColumn = "SAL"
        OracleParameter42.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter43.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter43.ParameterName = ""
        OracleParameter43.SourceColumn = "COMM"
        OracleParameter43.SourceColumnNullMapping = True
        OracleParameter43.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter44.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Single]
        OracleParameter44.ParameterName = ""
        OracleParameter44.SourceColumn = "COMM"
        OracleParameter44.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter45.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int32]
        OracleParameter45.ParameterName = ""
        OracleParameter45.SourceColumn = "DEPTNO"
        OracleParameter45.SourceColumnNullMapping = True
        OracleParameter45.SourceVersion = System.Data.DataRowVersion.Original
        OracleParameter46.OracleDbType = Oracle.DataAccess.Client.OracleDbType.[Int16]
        OracleParameter46.ParameterName = ""
        OracleParameter46.SourceColumn = "DEPTNO"
        OracleParameter46.SourceVersion = System.Data.DataRowVersion.Original
        Me.odpCmdUpd.Parameters.Add(OracleParameter24)
        Me.odpCmdUpd.Parameters.Add(OracleParameter25)
        Me.odpCmdUpd.Parameters.Add(OracleParameter26)
        Me.odpCmdUpd.Parameters.Add(OracleParameter27)
        Me.odpCmdUpd.Parameters.Add(OracleParameter28)
        Me.odpCmdUpd.Parameters.Add(OracleParameter29)
        Me.odpCmdUpd.Parameters.Add(OracleParameter30)
        Me.odpCmdUpd.Parameters.Add(OracleParameter31)
        Me.odpCmdUpd.Parameters.Add(OracleParameter32)
        Me.odpCmdUpd.Parameters.Add(OracleParameter33)
        Me.odpCmdUpd.Parameters.Add(OracleParameter34)
        Me.odpCmdUpd.Parameters.Add(OracleParameter35)
        Me.odpCmdUpd.Parameters.Add(OracleParameter36)
        Me.odpCmdUpd.Parameters.Add(OracleParameter37)
        Me.odpCmdUpd.Parameters.Add(OracleParameter38)
        Me.odpCmdUpd.Parameters.Add(OracleParameter39)
        Me.odpCmdUpd.Parameters.Add(OracleParameter40)
        Me.odpCmdUpd.Parameters.Add(OracleParameter41)
        Me.odpCmdUpd.Parameters.Add(OracleParameter42)
        Me.odpCmdUpd.Parameters.Add(OracleParameter43)
        Me.odpCmdUpd.Parameters.Add(OracleParameter44)
        Me.odpCmdUpd.Parameters.Add(OracleParameter45)
        Me.odpCmdUpd.Parameters.Add(OracleParameter46)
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
        'odpConn
        '
        Me.odpConn.ConnectionString = "User Id=scott;Password=tiger;Data Source=scott.WINDEV;Persist Security Info=true;"
        '
        'frmSamp0601
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.dgrdEmp)
        Me.Menu = Me.mnuSamp0601
        Me.Name = "frmSamp0601"
        Me.Text = "Sample 06-01"
        CType(Me.dsEmp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgrdEmp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
