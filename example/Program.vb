' MT2541 の帳票を、プログラムと同じ手順で作成してテキストに出力する例
Module Program

    ''' <summary>
    ''' The report takes no arguments and reads these globals while it is built and run, so every
    ''' one is set before New RptMT2541_Out.
    ''' </summary>
    Sub Main()
        gHeaderTitle = "商品別在庫回転率表"
        gstrPGMID = "MT2541"
        gstrVER = "1.0.0"
        ' The print sequence number becomes the fourth tab-separated field of the header line,
        ' after the title, program ID and version.
        gobjCommDB.mintPrintSEQ_999 = 12
        gudt項目Data(1).mstrName = "*店舗:"
        gudt項目Data(20).mstrName = "*売上期間"
        gudtラジオボックス項目Data(1).mstrGbxNm = "出力単位"
        gudtラジオボックス項目Data(1).mstrchkNm1 = "商品別"
        gudtラジオボックス項目Data(1).mstrchkNm2 = "品番別"
        ' Three shops print as "3 店舗" (zero would print 全店舗), the period prints as 2026/11/01 ～
        ' 2026/11/30, and the cost flag makes the opening-stock heading 期首原価.
        gudt検索条件.intTenpo_Sel = 3
        gudt検索条件.bln商品別 = True
        gudt検索条件.int売上期間_F = 20261101
        gudt検索条件.int売上期間_T = 20261130
        gudt検索条件.bln在庫回転率_原価 = True

        gdtbMain = New DataTable
        gdtbMain.Columns.Add("JAN")
        gdtbMain.Columns.Add("JAN_NM")
        gdtbMain.Columns.Add("URIAGE_KOSU", GetType(Integer))
        gdtbMain.Columns.Add("KISYU_ZAIKO", GetType(Decimal))
        gdtbMain.Rows.Add("4901234567894", "ボールペン 黒", 120, 15400)
        gdtbMain.Rows.Add("4901234567900", "ノート A5", 45, 8250.5)
        gdtbMain.Rows.Add("4901234567917", "消しゴム", 80, 0)

        ' The window is shown around Run because the report writes its row counts to gcntFP while
        ' it runs.
        gcntFP.Show()
        Dim rpt As New RptMT2541_Out
        rpt.Run()
        gcntFP.Close()

        Dim strPath = IO.Path.Combine(IO.Path.GetTempPath(), "MT2541.txt")
        ' The file is read back so the console shows exactly the exported lines, and UTF-8 without
        ' a byte-order mark keeps the Japanese text readable.
        Call New DataDynamics.ActiveReports.Export.Text.TextExport().Export(rpt.Document, strPath)
        Console.OutputEncoding = New Text.UTF8Encoding(False)
        Console.Write(IO.File.ReadAllText(strPath))
    End Sub

End Module
