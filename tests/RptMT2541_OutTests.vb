' RptMT2541_Out, joined as the program joins it: globals filled, New, Run, then Document.
Public Class RptMT2541_OutTests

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
        gdtbMain.Columns.Add("JAN_NM")
    End Sub

    Private Shared Function RunReport() As RptMT2541_Out
        Dim rpt As New RptMT2541_Out
        rpt.Run()
        Return rpt
    End Function

    <Fact>
    Public Sub Run_PrintsOneDetailLinePerRow()
        gdtbMain.Rows.Add("4901234567894", "ボールペン")
        gdtbMain.Rows.Add("4901234567900", "ノート")

        Dim rpt = RunReport()

        ' Page header and group header first; group footer and page footer print nothing.
        Assert.Equal({"4901234567894" & vbTab & "ボールペン", "4901234567900" & vbTab & "ノート", "", ""}, rpt.Document.Lines.Skip(2))
    End Sub

End Class
