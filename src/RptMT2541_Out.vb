''' <summary>
''' Report that prints gdtbMain, one fetched row per detail, with a header built from the global
''' search conditions and item definitions. DataInitialize runs first: it binds the data source,
''' adds the header fields, fills the condition labels, resets the counters and sets the progress
''' total. FetchData then advances the row counter until it reaches mintDitailMax and updates the
''' progress display on each row. sub検索条件設定処理 builds a condition table, sorts it by POSY through a
''' DataView into a cloned table, and then walks its rows up to a last index.
''' </summary>
Public Class RptMT2541_Out

    Private mintI As Integer = 0 '処理件数(明細表データ数)
    Private i As Integer = 1    '初期値が１やと、タイトル１行も対象になり
    '                               明細が ０ 行ある場合、ページカウントも1
    Private mintGyo As Integer      '行数（見出し２行は含まない、合計行含む）
    Private mintDataMax As Integer      'データソース最大件数
    ''' <summary>
    ''' Evaluated when the report instance is created, so gdtbMain must already hold all its rows by
    ''' then; rows added afterwards are not counted.
    ''' </summary>
    Private mintDitailMax As Integer = gdtbMain.Rows.Count      'データソース最大件数
    Private mintMaxPage As Integer                  '総ページ数
    Private mintPage As Integer                  '現在ページ

    Private mbln1LinePrint As Boolean    '１行印刷（TRUE=2行,FALSE=1行）


    Private Sub RptMT2541_Out_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Dim strWk As String = ""

        ' With gintIniTotalPage = 1 the current-page text and its label are hidden, Label6 is
        ' moved, and the total-page box summarizes across the whole report.
        If gintIniTotalPage = 1 Then
            Me.Label6.Left = 6.501
            Me.txtTotalPage.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
            Me.txtPage.Visible = False
            Me.Label5.Visible = False
        End If

        '**データソースのデータを指定
        Me.DataSource = gdtbMain
        '**フィールドを指定
        Me.Fields.Add("PGMID")
        Me.Fields.Add("VER")
        Me.Fields.Add("PRSEQ")
        Me.Fields.Add("DATE")
        Me.Fields.Add("TITLE")


        Me.Fields("TITLE").Value = gHeaderTitle
        Me.Fields("PGMID").Value = gstrPGMID
        Me.Fields("VER").Value = gstrVER
        ' "#######0" prints at least one digit with no separators, e.g. 0 gives "0" and 1234 gives
        ' "1234".
        Me.Fields("PRSEQ").Value = Format(gobjCommDB.mintPrintSEQ_999, "#######0")
        Me.Fields("DATE").Value = Format(Now, "印字日時 : yyyy年MM月dd日 HH:mm:ss")

        '****************** ヘッダーのセット ****************************************************
        strWk = Replace(Replace(gudt項目Data(1).mstrName.Trim, "*", ""), ":", "")
        ' strWk is the item name without "*" and ":", e.g. "*店舗:" becomes "店舗" and the label reads
        ' "店舗数:".
        Me.lbl店舗数.Text = strWk & "数:"
        ' A store selection of 0 means all stores, giving "全店舗"; 5 gives "5 店舗".
        If gudt検索条件.intTenpo_Sel = 0 Then
            Me.txt店舗数.Text = "全" & strWk
        Else
            Me.txt店舗数.Text = Format(gudt検索条件.intTenpo_Sel, "0") & " " & strWk
        End If

        Me.lbl出力単位.Text = gudtラジオボックス項目Data(1).mstrGbxNm.Trim

        ' If neither flag is set, txt出力単位 keeps its designer text.
        If gudt検索条件.bln商品別 = True Then
            Me.txt出力単位.Text = gudtラジオボックス項目Data(1).mstrchkNm1.Trim
        ElseIf gudt検索条件.bln品番別 = True Then
            Me.txt出力単位.Text = gudtラジオボックス項目Data(1).mstrchkNm2.Trim
        End If

        Me.lbl売上期間.Text = Replace(gudt項目Data(20).mstrName.Trim, "*", "")
        ' Integer dates are split by the mask, e.g. 12345678 prints as "1234/56/78".
        Me.txt売上期間.Text = Format(gudt検索条件.int売上期間_F, "0000/00/00") & " ～ " & Format(gudt検索条件.int売上期間_T, "0000/00/00")

        ' Cost is checked before selling price; if neither is set, quantity is assumed.
        If gudt検索条件.bln在庫回転率_原価 = True Then
            Me.lblKISYU_ZAIKO.Text = "期首原価"
        ElseIf gudt検索条件.bln在庫回転率_売価 = True Then
            Me.lblKISYU_ZAIKO.Text = "期首売価"
        Else
            Me.lblKISYU_ZAIKO.Text = "期首数量"
        End If

        '*******************************************************************

        'データソースの内容の最初の行にいく
        i = 0
        mintPage = 0
        mintGyo = 0
        mbln1LinePrint = True

        ' Sets the total shown in the "n of m" progress display.
        gcntFP.mcntFPintPbar(0) = mintDitailMax         'n件目/全m件
    End Sub

    Private Sub RptMT2541_Out_FetchData(sender As Object, eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        '   明細行の終了判定

        If mintI > mintDitailMax - 1 Then
            ' EOF is set once mintI reaches the row count. With 3 rows, calls 1 to 3 raise mintI
            ' to 1, 2 and 3, and call 4 ends the data. With 0 rows, the first call ends it.
            eArgs.EOF = True      'EOF＝TRUEでレポートデータの終端と認識
        Else
            mintI = mintI + 1
            gcntFP.mcntFPintPbar(1) = mintI      'n件目/全m件
            gcntFP.cntsubFP_Disp(6)          'n件目/全m件
            eArgs.EOF = False
        End If


    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format

    End Sub

    Private Sub sub検索条件設定処理()
        Dim dtbTilet As System.Data.DataTable
        Dim dtbSortWk As System.Data.DataTable

        Dim strSort As String
        Dim intI As Integer
        Dim drvView As DataView
        Dim drList As DataRowView

        dtbTilet = New System.Data.DataTable()
        Call subdtbTilet_New_Set(dtbTilet)

        ' intI is the last condition row index, passed ByRef; left at -1, the later loop runs zero
        ' times.
        intI = -1
        Call Sub検索条件格納(dtbTilet, intI)

        'タイトル配列のソート
        drvView = dtbTilet.DefaultView
        ' Clone copies only the schema; rows are then imported in the view's POSY order.
        dtbSortWk = dtbTilet.Clone

        strSort = " POSY "
        drvView.Sort = strSort

        For Each drList In drvView
            dtbSortWk.ImportRow(drList.Row)
        Next

        dtbTilet.Clear()
        dtbTilet = dtbSortWk

        Call Sub検索条件設定(dtbTilet, intI)

        dtbTilet = Nothing

    End Sub

    Private Sub subdtbTilet_New_Set(ByRef dtbtitle As System.Data.DataTable)
        ' Adds columns on every call, so it expects a table that has no columns yet; a second call
        ' on the same table would hit duplicate column names.
        dtbtitle.Clear()
        dtbtitle.Columns.Add("NAME", GetType(String))
        dtbtitle.Columns.Add("POSY", GetType(Integer))
        dtbtitle.Columns.Add("FROM", GetType(String))
        dtbtitle.Columns.Add("To", GetType(String))
        dtbtitle.Columns.Add("TOFLAG", GetType(Integer))    '日付型かをチェックするフラグ
        dtbtitle.Columns("NAME").DefaultValue = ""
        dtbtitle.Columns("POSY").DefaultValue = 0
        dtbtitle.Columns("FROM").DefaultValue = ""
        dtbtitle.Columns("To").DefaultValue = ""
        dtbtitle.Columns("TOFLAG").DefaultValue = 0

    End Sub

    Private Sub Sub検索条件格納(ByRef dtbTitle As System.Data.DataTable, ByRef intJ As Integer)
    End Sub

    Private Sub Sub検索条件設定(ByVal dtbTitle As System.Data.DataTable, ByVal intmax As Integer)
        Dim intCnt As Integer
        Dim drWk As System.Data.DataRow

        ' The bound is inclusive, so intmax is a last index rather than a count.
        For intCnt = 0 To intmax
            drWk = dtbTitle.Rows(intCnt)
        Next

    End Sub

End Class
