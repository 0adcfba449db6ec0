' MT2541 の共通変数（プログラムが設定し、帳票が読む）
Public Module MT2541Common

    ''' <summary>
    ''' Each row becomes one detail line, in row order.
    ''' </summary>
    Public gdtbMain As DataTable            '明細表データ
    ''' <summary>
    ''' A value of 1 hides txtPage and Label5, moves Label6 to Left 6.501 and sets txtTotalPage to
    ''' SummaryRunning.All; 2 leaves them as laid out.
    ''' </summary>
    Public gintIniTotalPage As Integer      '1=総ページ数のみ印字
    Public gHeaderTitle As String           '帳票タイトル
    Public gstrPGMID As String
    Public gstrVER As String
    Public gobjCommDB As New CommDB
    ''' <summary>
    ''' VB array bounds are upper indexes, so these hold 21 and 2 elements, and indexes 20 and 1 are
    ''' valid.
    ''' </summary>
    Public gudt項目Data(20) As 項目Data
    Public gudt検索条件 As 検索条件Data
    Public gudtラジオボックス項目Data(1) As ラジオボックス項目Data
    ''' <summary>
    ''' The window is created once when the module loads and is reused, so its counts persist across
    ''' runs.
    ''' </summary>
    Public gcntFP As New FrmFP              '進捗表示画面

    Public Class CommDB
        Public mintPrintSEQ_999 As Integer  '印字連番
    End Class

    Public Structure 項目Data
        Public mstrName As String
    End Structure

    Public Structure 検索条件Data
        ''' <summary>
        ''' Zero prints 全店舗; any other value prints as "n 店舗".
        ''' </summary>
        Public intTenpo_Sel As Integer      '選択店舗数（0=全店）
        Public bln商品別 As Boolean
        Public bln品番別 As Boolean
        ''' <summary>
        ''' The value prints as yyyy/mm/dd, so 20261101 becomes 2026/11/01.
        ''' </summary>
        Public int売上期間_F As Integer     'yyyymmdd
        Public int売上期間_T As Integer     'yyyymmdd
        Public bln在庫回転率_原価 As Boolean
        Public bln在庫回転率_売価 As Boolean
    End Structure

    Public Structure ラジオボックス項目Data
        Public mstrGbxNm As String
        Public mstrchkNm1 As String
        Public mstrchkNm2 As String
    End Structure

End Module
