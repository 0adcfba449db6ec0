' RptMT2541_Out, joined as the program joins it: globals filled, New, Run, then Document.
Public Class RptMT2541_OutTests

    ''' <summary>
    ''' xUnit creates a new instance for each test, so this constructor resets the shared globals,
    ''' and replacing gudt検索条件 whole clears flags that an earlier test set; gobjCommDB and gcntFP
    ''' are not reset.
    ''' </summary>
    Public Sub New()
        gHeaderTitle = "在庫回転率表"
        gstrPGMID = "MT2541"
        gstrVER = "1.0"
        gintIniTotalPage = 0
        gudt項目Data(1).mstrName = "*店舗:"
        gudt項目Data(20).mstrName = "*売上期間"
        gudtラジオボックス項目Data(1) = New ラジオボックス項目Data With {.mstrGbxNm = "出力単位", .mstrchkNm1 = "商品別", .mstrchkNm2 = "品番別"}
        gudt検索条件 = New 検索条件Data
        gdtbMain = New DataTable
        gdtbMain.Columns.Add("JAN")
        ' With only these two columns, each detail line holds just the JAN and name joined by a
        ' tab.
        gdtbMain.Columns.Add("JAN_NM")
    End Sub

    Private Shared Function RunReport() As RptMT2541_Out
        Dim rpt As New RptMT2541_Out
        rpt.Run()
        Return rpt
    End Function

    ''' <summary>
    ''' Single throws when the section has no control of that name or has two, so renaming a layout
    ''' control fails the test here.
    ''' </summary>
    Private Shared Function Control(rpt As RptMT2541_Out, strSection As String, strName As String) As DataDynamics.ActiveReports.ARControl
        Return rpt.Sections(strSection).Controls.Single(Function(c) c.Name = strName)
    End Function

    <Fact>
    Public Sub Run_PrintsHeaderFields()
        gobjCommDB.mintPrintSEQ_999 = 7

        Dim astrHeader = RunReport().Document.Lines(0).Split(vbTab)

        Assert.Equal({"在庫回転率表", "MT2541", "1.0", "7"}, astrHeader.Take(4))
        Assert.Matches("^印字日時 : \d{4}年\d{2}月\d{2}日 \d{2}:\d{2}:\d{2}$", astrHeader(4))
    End Sub

    <Fact>
    Public Sub Run_PrintsSearchConditions()
        gudt検索条件.intTenpo_Sel = 3
        gudt検索条件.bln商品別 = True
        gudt検索条件.int売上期間_F = 20261101
        gudt検索条件.int売上期間_T = 20261130
        gudt検索条件.bln在庫回転率_原価 = True

        Dim rpt = RunReport()

        Assert.Equal({"店舗数:", "売上期間", "2026/11/01 ～ 2026/11/30", "3 店舗", "出力単位", "商品別"}, rpt.Document.Lines(0).Split(vbTab).Skip(5))
        Assert.Equal("期首原価", rpt.Document.Lines(1))
    End Sub

    <Fact>
    Public Sub Run_ShopCountZero_PrintsAllShops()
        gudt検索条件.intTenpo_Sel = 0

        Assert.Equal("全店舗", Control(RunReport(), "PageHeader", "txt店舗数").Text)
    End Sub

    ''' <summary>
    ''' With neither flag set, the control keeps the text loaded from the layout, which is its own
    ''' name.
    ''' </summary>
    <Theory>
    <InlineData(False, True, "品番別")>
    <InlineData(False, False, "txt出力単位")>
    Public Sub Run_OutputUnit(bln商品別 As Boolean, bln品番別 As Boolean, strExpected As String)
        gudt検索条件.bln商品別 = bln商品別
        gudt検索条件.bln品番別 = bln品番別

        Assert.Equal(strExpected, Control(RunReport(), "PageHeader", "txt出力単位").Text)
    End Sub

    ''' <summary>
    ''' Cost wins when both flags are set, and quantity is the fallback when neither is set.
    ''' </summary>
    <Theory>
    <InlineData(False, True, "期首売価")>
    <InlineData(True, True, "期首原価")>
    <InlineData(False, False, "期首数量")>
    Public Sub Run_OpeningStockHeading(bln原価 As Boolean, bln売価 As Boolean, strExpected As String)
        gudt検索条件.bln在庫回転率_原価 = bln原価
        gudt検索条件.bln在庫回転率_売価 = bln売価

        Assert.Equal(strExpected, Control(RunReport(), "GrpHTENPO", "lblKISYU_ZAIKO").Text)
    End Sub

    <Fact>
    Public Sub Run_CountsRowsOnProgressWindow()
        gdtbMain.Rows.Add("4901234567894", "ボールペン")
        gdtbMain.Rows.Add("4901234567900", "ノート")

        RunReport()

        ' After two rows, both the total and the processed count are 2, and the label and bar show
        ' them.
        Assert.Equal({2, 2}, gcntFP.mcntFPintPbar)
        Assert.Equal("2件目/全2件", gcntFP.Controls.OfType(Of System.Windows.Forms.Label).Single().Text)
        Assert.Equal(2, gcntFP.Controls.OfType(Of System.Windows.Forms.ProgressBar).Single().Value)
    End Sub

    <Fact>
    Public Sub Run_EmptyMain_PrintsNoDetailLine()
        ' Starting at -1 shows that the report writes the total even when the table is empty.
        gcntFP.mcntFPintPbar(0) = -1

        Dim rpt = RunReport()

        ' After the two header lines, only the two empty footer lines follow, so an empty table
        ' prints no detail line.
        Assert.Equal({"", ""}, rpt.Document.Lines.Skip(2))
        Assert.Equal(0, gcntFP.mcntFPintPbar(0))
    End Sub

    ''' <summary>
    ''' Mode 1 hides the page number and switches to a total-only page count, while 2 keeps the
    ''' layout, with Left at its default of 0.
    ''' </summary>
    <Theory>
    <InlineData(1, False, 6.501F, DataDynamics.ActiveReports.SummaryRunning.All)>
    <InlineData(2, True, 0F, DataDynamics.ActiveReports.SummaryRunning.None)>
    Public Sub Run_PageNumberMode(intTotalPage As Integer, blnVisible As Boolean, sngLeft As Single, enmSummary As DataDynamics.ActiveReports.SummaryRunning)
        gintIniTotalPage = intTotalPage

        Dim rpt = RunReport()

        Assert.Equal(blnVisible, Control(rpt, "PageHeader", "txtPage").Visible)
        Assert.Equal(blnVisible, Control(rpt, "PageHeader", "Label5").Visible)
        Assert.Equal(sngLeft, Control(rpt, "PageHeader", "Label6").Left)
        Assert.Equal(enmSummary, CType(Control(rpt, "PageHeader", "txtTotalPage"), DataDynamics.ActiveReports.TextBox).SummaryRunning)
    End Sub

    <Fact>
    Public Sub Run_PrintsOneDetailLinePerRow()
        gdtbMain.Rows.Add("4901234567894", "ボールペン")
        gdtbMain.Rows.Add("4901234567900", "ノート")

        Dim rpt = RunReport()

        ' Page header and group header first; group footer and page footer print nothing.
        Assert.Equal({"4901234567894" & vbTab & "ボールペン", "4901234567900" & vbTab & "ノート", "", ""}, rpt.Document.Lines.Skip(2))
    End Sub

End Class
