' Backs the cash count form, which can apply a custom theme when it is built. On load it fills the
' current terminal's shift history and then calls OnShow. It also gathers shift numbers that
' already have a cash count, from the local database and from every database described in
' drConnectionSuccessList, into aTerminalCashCountShiftList. GetCrossShiftList reads, from any
' given connection, the closed shifts that have no cash count yet. drConnectionSuccessList must
' already hold its rows when LoadTerminalCashCountShiftList runs, or only local shifts are
' collected.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Class frmCashCount
    Inherits System.Windows.Forms.Form

    Public bAutoClose As Boolean = False
    Public bQtyErrorCheck As Boolean = False
    ''' <summary>
    ''' Holds the shift numbers that already have a cash count, from the local database and from
    ''' each connection in drConnectionSuccessList; it is emptied and rebuilt on every
    ''' LoadTerminalCashCountShiftList call.
    ''' </summary>
    Public aTerminalCashCountShiftList As New List(Of String)
    ''' <summary>
    ''' Each row supplies POSDatabaseInstance, POSDatabaseName, POSDatabaseUsername and
    ''' POSDatabasePassword, which are turned into one SQL Server connection string per database.
    ''' </summary>
    Private drConnectionSuccessList As New List(Of DataRow)

    Public Sub New()
        InitializeComponent()
        ' Custom colours apply only when the system theme is not "Default", and only after
        ' InitializeComponent has created the controls they change.
        If DefaultSetting.sSysTheme <> "Default" Then
            LoadCustomTheme()
        End If
    End Sub

    Sub LoadCustomTheme()
        Panel4.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.TopMainPanel)
        pnlTabButtons.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        Panel2.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        plUserCountBottom.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        PanelControl1.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnCloseSide.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        btnOpen.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        pnlRIghtBar.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        plSystemCount.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        txtShiftNo.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        txtTerminal.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        txtCashier.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        txtCountTotal.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)
        txtCashTotal.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.PanelType1)

        ' The count and cash total boxes keep black text whatever panel colour the theme gives
        ' them.
        txtCountTotal.ForeColor = Color.Black
        txtCashTotal.ForeColor = Color.Black

        btnSave.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        btnOK.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.ActionButton)
        ' UseBackColor must be set for the appearance colour to take effect; clearing the
        ' background image and using the default paint style lets that colour show.
        btnOK.Appearance.Options.UseBackColor = True
        btnOK.BackgroundImage = Nothing
        btnOK.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        btnCancel.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.CancelButton)
        btnBackSpace.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnBackSpace.Appearance.Options.UseBackColor = True
        btnBackSpace.BackgroundImage = Nothing
        btnBackSpace.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default
        btnClear.Appearance.BackColor = ThemeLibrary.GetThemeColor(ThemeLibrary.Coloring.NormalButton)
        btnClear.Appearance.Options.UseBackColor = True
        btnClear.BackgroundImage = Nothing
        btnClear.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Default

    End Sub

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ToolStrip1.Renderer = New ToolStripOverride
        ' The history table is filled for the current terminal before OnShow runs, so OnShow sees
        ' the loaded rows.
        Me.cboRecord.SelectedIndex = 0
        Me.SysTerminalCounterShiftHistTableAdapter.Fill(Me.LookUpDataSet.SysTerminalCounterShiftHist, DefaultSetting.sTerminal)


        OnShow()
    End Sub

    Public Sub LoadTerminalCashCountShiftList()
        ' Clearing first keeps repeated calls from stacking earlier results, but a shift number
        ' found in more than one database is still added once per database.
        aTerminalCashCountShiftList.Clear()
        ' ISNULL turns a null ShiftNo into an empty string, so one comparison drops both null and
        ' blank shift numbers.
        Dim dt As DataTable = FuncLib.OpenSql("Select ShiftNo from AcCshCnt where Isnull(ShiftNo,N'') <> ''")
        For Each dr As DataRow In dt.Rows
            aTerminalCashCountShiftList.Add(dr("ShiftNo"))
        Next dr

        For Each conSuccDR As DataRow In drConnectionSuccessList
            ' For a row with instance SRV1 and database POS2, the string starts "Data
            ' Source=SRV1;Initial Catalog=POS2;".
            Dim sConnectionString As String = String.Format("Data Source={0};Initial Catalog={1};Persist Security Info=True;User ID={2};Password={3};", conSuccDR("POSDatabaseInstance"), conSuccDR("POSDatabaseName"), conSuccDR("POSDatabaseUsername"), conSuccDR("POSDatabasePassword"))
            Dim sQuery As String = "Select ShiftNo from AcCshCnt where Isnull(ShiftNo,N'') <> ''"
            Dim da As New SqlDataAdapter(sQuery, sConnectionString)
            Dim _dt As New DataTable
            _dt.Clear()
            da.Fill(_dt)

            For Each dr As DataRow In _dt.Rows
                aTerminalCashCountShiftList.Add(dr("ShiftNo"))
            Next dr

            da.Dispose()
        Next conSuccDR

    End Sub

    Private Function GetCrossShiftList(ByVal ConnectionString As String) As DataTable
        Dim sql As String
        ' Closed shifts are those with a non-blank ShiftCloseBy; a shift is dropped if its number
        ' already appears in AcCshCnt in that same database, and the rest are ordered newest shift
        ' number first.
        sql = "Select * from SysTerminalCounterShiftHist where (ISNULL(ShiftCloseBy, N'') <> '') And ShiftNo Not in (Select ShiftNo from AcCshCnt where Isnull(ShiftNo,N'') <> '') order By ShiftNO desc"
        Dim da As New SqlDataAdapter(sql, ConnectionString)
        Dim ds As New DataSet
        ds.Clear()
        da.Fill(ds, "TerminalShiftHistory")
        da.Dispose()
        ' Fill puts all rows into the one table named TerminalShiftHistory, so Tables(0) is that
        ' table.
        Return ds.Tables(0)
    End Function

End Class
