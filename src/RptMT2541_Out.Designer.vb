Partial Public Class RptMT2541_Out
    Inherits DataDynamics.ActiveReports.ActiveReport
    Public Sub New()
        MyBase.New()
        '
        ' Windows フォーム デザイナ サポートに必要です。
        '
        InitializeReport()
    End Sub

    Public WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader = Nothing
    Private WithEvents GrpHTENPO As DataDynamics.ActiveReports.GroupHeader = Nothing
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail = Nothing
    Private WithEvents GrpFTENPO As DataDynamics.ActiveReports.GroupFooter = Nothing
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter = Nothing

    Private txtHead As DataDynamics.ActiveReports.TextBox
    Private Label1 As DataDynamics.ActiveReports.Label
    Private Label3 As DataDynamics.ActiveReports.Label
    Private Label4 As DataDynamics.ActiveReports.Label
    Private txtPGMID As DataDynamics.ActiveReports.TextBox
    Private txtVer As DataDynamics.ActiveReports.TextBox
    Private txtSEQ As DataDynamics.ActiveReports.TextBox
    Private lblDATE As DataDynamics.ActiveReports.Label
    Private txtPage As DataDynamics.ActiveReports.TextBox
    Private txtTotalPage As DataDynamics.ActiveReports.TextBox
    Private Label5 As DataDynamics.ActiveReports.Label
    Private Label6 As DataDynamics.ActiveReports.Label
    Private lbl店舗数 As DataDynamics.ActiveReports.Label
    Private lbl売上期間 As DataDynamics.ActiveReports.Label
    Private txt売上期間 As DataDynamics.ActiveReports.TextBox
    Private txt店舗数 As DataDynamics.ActiveReports.TextBox
    Private lbl出力単位 As DataDynamics.ActiveReports.Label
    Private txt出力単位 As DataDynamics.ActiveReports.TextBox
    Private Label22 As DataDynamics.ActiveReports.Label
    Private Label26 As DataDynamics.ActiveReports.Label
    Private Label28 As DataDynamics.ActiveReports.Label
    Private Label33 As DataDynamics.ActiveReports.Label
    Private Label35 As DataDynamics.ActiveReports.Label
    Private Label29 As DataDynamics.ActiveReports.Label
    Private Label27 As DataDynamics.ActiveReports.Label
    Private Label24 As DataDynamics.ActiveReports.Label
    Private Label25 As DataDynamics.ActiveReports.Label
    Private Label23 As DataDynamics.ActiveReports.Label
    Private Label21 As DataDynamics.ActiveReports.Label
    Private lblKISYU_ZAIKO As DataDynamics.ActiveReports.Label
    Private Label20 As DataDynamics.ActiveReports.Label
    Private Label18 As DataDynamics.ActiveReports.Label
    Private Label19 As DataDynamics.ActiveReports.Label
    Private Label14 As DataDynamics.ActiveReports.Label
    Private Label17 As DataDynamics.ActiveReports.Label
    Private Label8 As DataDynamics.ActiveReports.Label
    Private Label10 As DataDynamics.ActiveReports.Label
    Private Label16 As DataDynamics.ActiveReports.Label
    Private Label9 As DataDynamics.ActiveReports.Label
    Private lblH01 As DataDynamics.ActiveReports.Label
    Private Label32 As DataDynamics.ActiveReports.Label
    Private Label11 As DataDynamics.ActiveReports.Label
    Private Label12 As DataDynamics.ActiveReports.Label
    Private Label13 As DataDynamics.ActiveReports.Label
    Private Label15 As DataDynamics.ActiveReports.Label
    Private Label As DataDynamics.ActiveReports.Label
    Private Label2 As DataDynamics.ActiveReports.Label
    Private Label7 As DataDynamics.ActiveReports.Label
    Private Label30 As DataDynamics.ActiveReports.Label
    Private Line3 As DataDynamics.ActiveReports.Line
    Private Line13 As DataDynamics.ActiveReports.Line
    Private Line1 As DataDynamics.ActiveReports.Line
    Private Line23 As DataDynamics.ActiveReports.Line
    Private Line26 As DataDynamics.ActiveReports.Line
    Private Line27 As DataDynamics.ActiveReports.Line
    Private Line30 As DataDynamics.ActiveReports.Line
    Private Line31 As DataDynamics.ActiveReports.Line
    Private Line37 As DataDynamics.ActiveReports.Line
    Private Line38 As DataDynamics.ActiveReports.Line
    Private Line39 As DataDynamics.ActiveReports.Line
    Private Line40 As DataDynamics.ActiveReports.Line
    Private Line41 As DataDynamics.ActiveReports.Line
    Private Line42 As DataDynamics.ActiveReports.Line
    Private Line As DataDynamics.ActiveReports.Line
    Private Line20 As DataDynamics.ActiveReports.Line
    Private txtJAN As DataDynamics.ActiveReports.TextBox
    Private txtHINBAN As DataDynamics.ActiveReports.TextBox
    Private txtJAN_NM As DataDynamics.ActiveReports.TextBox
    Private txtKIKAN_GENKA As DataDynamics.ActiveReports.TextBox
    Private txtKIKAN_BAIKA As DataDynamics.ActiveReports.TextBox
    Private txtKIKAN_SIIRE As DataDynamics.ActiveReports.TextBox
    Private txtRIEKI_KOKENDO As DataDynamics.ActiveReports.TextBox
    Private txtRITSU_NEIRE As DataDynamics.ActiveReports.TextBox
    Private txtKOUSA_HIRITSU As DataDynamics.ActiveReports.TextBox
    Private txtZAIKO_NISSU As DataDynamics.ActiveReports.TextBox
    Private txtZAIKO_KAITENRITSU As DataDynamics.ActiveReports.TextBox
    Private txtRITSU_HUDAIRE As DataDynamics.ActiveReports.TextBox
    Private txtRITSU_RIEKI As DataDynamics.ActiveReports.TextBox
    Private txtURIAGE_DKEI As DataDynamics.ActiveReports.TextBox
    Private txtARARIEKI As DataDynamics.ActiveReports.TextBox
    Private txtKISYU_ZAIKO As DataDynamics.ActiveReports.TextBox
    Private txtKOSEI_SIIRE As DataDynamics.ActiveReports.TextBox
    Private txtKOSEI_URIAGE As DataDynamics.ActiveReports.TextBox
    Private txtURIAGE_NEBIKI As DataDynamics.ActiveReports.TextBox
    Private txtZAIKO_UKEI As DataDynamics.ActiveReports.TextBox
    Private txtBAIHEN_SAGAKU As DataDynamics.ActiveReports.TextBox
    Private txtIDO_UKEI As DataDynamics.ActiveReports.TextBox
    Private txtSIIRE_UKEI As DataDynamics.ActiveReports.TextBox
    Private txtURIAGE_UKEI As DataDynamics.ActiveReports.TextBox
    Private txtZAIKO_DKEI As DataDynamics.ActiveReports.TextBox
    Private txtZAIKO_KOSU As DataDynamics.ActiveReports.TextBox
    Private txtIDO_DKEI As DataDynamics.ActiveReports.TextBox
    Private txtIDO_KOSU As DataDynamics.ActiveReports.TextBox
    Private txtSIIRE_DKEI As DataDynamics.ActiveReports.TextBox
    Private txtSIIRE_KOSU As DataDynamics.ActiveReports.TextBox
    Private Line11 As DataDynamics.ActiveReports.Line
    Private txtURIAGE_KOSU As DataDynamics.ActiveReports.TextBox
    Private shpLineThick As DataDynamics.ActiveReports.Line
    Private Line2 As DataDynamics.ActiveReports.Line
    Private Line21 As DataDynamics.ActiveReports.Line
    Private Line5 As DataDynamics.ActiveReports.Line
    Private Line6 As DataDynamics.ActiveReports.Line
    Private Line7 As DataDynamics.ActiveReports.Line
    Private Line9 As DataDynamics.ActiveReports.Line
    Private Line10 As DataDynamics.ActiveReports.Line
    Private Line12 As DataDynamics.ActiveReports.Line
    Private Line15 As DataDynamics.ActiveReports.Line
    Private Line17 As DataDynamics.ActiveReports.Line
    Private Line22 As DataDynamics.ActiveReports.Line
    Private Line24 As DataDynamics.ActiveReports.Line
    Private Line8 As DataDynamics.ActiveReports.Line
    Private Line19 As DataDynamics.ActiveReports.Line

    'ActiveReport デザイナで変更されるため、この手順は必須です。
    'Windows フォーム デザイナを使用してください。
    'コード エディタで変更しないでください。  
    Public Sub InitializeReport()
        Me.LoadLayout(Me.GetType, "MT2541.RptMT2541_Out.rpx")
        Me.PageHeader = Me.Sections("PageHeader")
        Me.GrpHTENPO = Me.Sections("GrpHTENPO")
        Me.Detail = Me.Sections("Detail")
        Me.GrpFTENPO = Me.Sections("GrpFTENPO")
        Me.PageFooter = Me.Sections("PageFooter")
        Me.txtHead = CType(Me.PageHeader.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.Label1 = CType(Me.PageHeader.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label3 = CType(Me.PageHeader.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label4 = CType(Me.PageHeader.Controls(3), DataDynamics.ActiveReports.Label)
        Me.txtPGMID = CType(Me.PageHeader.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtVer = CType(Me.PageHeader.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.txtSEQ = CType(Me.PageHeader.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.lblDATE = CType(Me.PageHeader.Controls(7), DataDynamics.ActiveReports.Label)
        Me.txtPage = CType(Me.PageHeader.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.txtTotalPage = CType(Me.PageHeader.Controls(9), DataDynamics.ActiveReports.TextBox)
        Me.Label5 = CType(Me.PageHeader.Controls(10), DataDynamics.ActiveReports.Label)
        Me.Label6 = CType(Me.PageHeader.Controls(11), DataDynamics.ActiveReports.Label)
        Me.lbl店舗数 = CType(Me.PageHeader.Controls(12), DataDynamics.ActiveReports.Label)
        Me.lbl売上期間 = CType(Me.PageHeader.Controls(13), DataDynamics.ActiveReports.Label)
        Me.txt売上期間 = CType(Me.PageHeader.Controls(14), DataDynamics.ActiveReports.TextBox)
        Me.txt店舗数 = CType(Me.PageHeader.Controls(15), DataDynamics.ActiveReports.TextBox)
        Me.lbl出力単位 = CType(Me.PageHeader.Controls(16), DataDynamics.ActiveReports.Label)
        Me.txt出力単位 = CType(Me.PageHeader.Controls(17), DataDynamics.ActiveReports.TextBox)
        Me.Label22 = CType(Me.GrpHTENPO.Controls(0), DataDynamics.ActiveReports.Label)
        Me.Label26 = CType(Me.GrpHTENPO.Controls(1), DataDynamics.ActiveReports.Label)
        Me.Label28 = CType(Me.GrpHTENPO.Controls(2), DataDynamics.ActiveReports.Label)
        Me.Label33 = CType(Me.GrpHTENPO.Controls(3), DataDynamics.ActiveReports.Label)
        Me.Label35 = CType(Me.GrpHTENPO.Controls(4), DataDynamics.ActiveReports.Label)
        Me.Label29 = CType(Me.GrpHTENPO.Controls(5), DataDynamics.ActiveReports.Label)
        Me.Label27 = CType(Me.GrpHTENPO.Controls(6), DataDynamics.ActiveReports.Label)
        Me.Label24 = CType(Me.GrpHTENPO.Controls(7), DataDynamics.ActiveReports.Label)
        Me.Label25 = CType(Me.GrpHTENPO.Controls(8), DataDynamics.ActiveReports.Label)
        Me.Label23 = CType(Me.GrpHTENPO.Controls(9), DataDynamics.ActiveReports.Label)
        Me.Label21 = CType(Me.GrpHTENPO.Controls(10), DataDynamics.ActiveReports.Label)
        Me.lblKISYU_ZAIKO = CType(Me.GrpHTENPO.Controls(11), DataDynamics.ActiveReports.Label)
        Me.Label20 = CType(Me.GrpHTENPO.Controls(12), DataDynamics.ActiveReports.Label)
        Me.Label18 = CType(Me.GrpHTENPO.Controls(13), DataDynamics.ActiveReports.Label)
        Me.Label19 = CType(Me.GrpHTENPO.Controls(14), DataDynamics.ActiveReports.Label)
        Me.Label14 = CType(Me.GrpHTENPO.Controls(15), DataDynamics.ActiveReports.Label)
        Me.Label17 = CType(Me.GrpHTENPO.Controls(16), DataDynamics.ActiveReports.Label)
        Me.Label8 = CType(Me.GrpHTENPO.Controls(17), DataDynamics.ActiveReports.Label)
        Me.Label10 = CType(Me.GrpHTENPO.Controls(18), DataDynamics.ActiveReports.Label)
        Me.Label16 = CType(Me.GrpHTENPO.Controls(19), DataDynamics.ActiveReports.Label)
        Me.Label9 = CType(Me.GrpHTENPO.Controls(20), DataDynamics.ActiveReports.Label)
        Me.lblH01 = CType(Me.GrpHTENPO.Controls(21), DataDynamics.ActiveReports.Label)
        Me.Label32 = CType(Me.GrpHTENPO.Controls(22), DataDynamics.ActiveReports.Label)
        Me.Label11 = CType(Me.GrpHTENPO.Controls(23), DataDynamics.ActiveReports.Label)
        Me.Label12 = CType(Me.GrpHTENPO.Controls(24), DataDynamics.ActiveReports.Label)
        Me.Label13 = CType(Me.GrpHTENPO.Controls(25), DataDynamics.ActiveReports.Label)
        Me.Label15 = CType(Me.GrpHTENPO.Controls(26), DataDynamics.ActiveReports.Label)
        Me.Label = CType(Me.GrpHTENPO.Controls(27), DataDynamics.ActiveReports.Label)
        Me.Label2 = CType(Me.GrpHTENPO.Controls(28), DataDynamics.ActiveReports.Label)
        Me.Label7 = CType(Me.GrpHTENPO.Controls(29), DataDynamics.ActiveReports.Label)
        Me.Label30 = CType(Me.GrpHTENPO.Controls(30), DataDynamics.ActiveReports.Label)
        Me.Line3 = CType(Me.GrpHTENPO.Controls(31), DataDynamics.ActiveReports.Line)
        Me.Line13 = CType(Me.GrpHTENPO.Controls(32), DataDynamics.ActiveReports.Line)
        Me.Line1 = CType(Me.GrpHTENPO.Controls(33), DataDynamics.ActiveReports.Line)
        Me.Line23 = CType(Me.GrpHTENPO.Controls(34), DataDynamics.ActiveReports.Line)
        Me.Line26 = CType(Me.GrpHTENPO.Controls(35), DataDynamics.ActiveReports.Line)
        Me.Line27 = CType(Me.GrpHTENPO.Controls(36), DataDynamics.ActiveReports.Line)
        Me.Line30 = CType(Me.GrpHTENPO.Controls(37), DataDynamics.ActiveReports.Line)
        Me.Line31 = CType(Me.GrpHTENPO.Controls(38), DataDynamics.ActiveReports.Line)
        Me.Line37 = CType(Me.GrpHTENPO.Controls(39), DataDynamics.ActiveReports.Line)
        Me.Line38 = CType(Me.GrpHTENPO.Controls(40), DataDynamics.ActiveReports.Line)
        Me.Line39 = CType(Me.GrpHTENPO.Controls(41), DataDynamics.ActiveReports.Line)
        Me.Line40 = CType(Me.GrpHTENPO.Controls(42), DataDynamics.ActiveReports.Line)
        Me.Line41 = CType(Me.GrpHTENPO.Controls(43), DataDynamics.ActiveReports.Line)
        Me.Line42 = CType(Me.GrpHTENPO.Controls(44), DataDynamics.ActiveReports.Line)
        Me.Line = CType(Me.GrpHTENPO.Controls(45), DataDynamics.ActiveReports.Line)
        Me.Line20 = CType(Me.GrpHTENPO.Controls(46), DataDynamics.ActiveReports.Line)
        Me.txtJAN = CType(Me.Detail.Controls(0), DataDynamics.ActiveReports.TextBox)
        Me.txtHINBAN = CType(Me.Detail.Controls(1), DataDynamics.ActiveReports.TextBox)
        Me.txtJAN_NM = CType(Me.Detail.Controls(2), DataDynamics.ActiveReports.TextBox)
        Me.txtKIKAN_GENKA = CType(Me.Detail.Controls(3), DataDynamics.ActiveReports.TextBox)
        Me.txtKIKAN_BAIKA = CType(Me.Detail.Controls(4), DataDynamics.ActiveReports.TextBox)
        Me.txtKIKAN_SIIRE = CType(Me.Detail.Controls(5), DataDynamics.ActiveReports.TextBox)
        Me.txtRIEKI_KOKENDO = CType(Me.Detail.Controls(6), DataDynamics.ActiveReports.TextBox)
        Me.txtRITSU_NEIRE = CType(Me.Detail.Controls(7), DataDynamics.ActiveReports.TextBox)
        Me.txtKOUSA_HIRITSU = CType(Me.Detail.Controls(8), DataDynamics.ActiveReports.TextBox)
        Me.txtZAIKO_NISSU = CType(Me.Detail.Controls(9), DataDynamics.ActiveReports.TextBox)
        Me.txtZAIKO_KAITENRITSU = CType(Me.Detail.Controls(10), DataDynamics.ActiveReports.TextBox)
        Me.txtRITSU_HUDAIRE = CType(Me.Detail.Controls(11), DataDynamics.ActiveReports.TextBox)
        Me.txtRITSU_RIEKI = CType(Me.Detail.Controls(12), DataDynamics.ActiveReports.TextBox)
        Me.txtURIAGE_DKEI = CType(Me.Detail.Controls(13), DataDynamics.ActiveReports.TextBox)
        Me.txtARARIEKI = CType(Me.Detail.Controls(14), DataDynamics.ActiveReports.TextBox)
        Me.txtKISYU_ZAIKO = CType(Me.Detail.Controls(15), DataDynamics.ActiveReports.TextBox)
        Me.txtKOSEI_SIIRE = CType(Me.Detail.Controls(16), DataDynamics.ActiveReports.TextBox)
        Me.txtKOSEI_URIAGE = CType(Me.Detail.Controls(17), DataDynamics.ActiveReports.TextBox)
        Me.txtURIAGE_NEBIKI = CType(Me.Detail.Controls(18), DataDynamics.ActiveReports.TextBox)
        Me.txtZAIKO_UKEI = CType(Me.Detail.Controls(19), DataDynamics.ActiveReports.TextBox)
        Me.txtBAIHEN_SAGAKU = CType(Me.Detail.Controls(20), DataDynamics.ActiveReports.TextBox)
        Me.txtIDO_UKEI = CType(Me.Detail.Controls(21), DataDynamics.ActiveReports.TextBox)
        Me.txtSIIRE_UKEI = CType(Me.Detail.Controls(22), DataDynamics.ActiveReports.TextBox)
        Me.txtURIAGE_UKEI = CType(Me.Detail.Controls(23), DataDynamics.ActiveReports.TextBox)
        Me.txtZAIKO_DKEI = CType(Me.Detail.Controls(24), DataDynamics.ActiveReports.TextBox)
        Me.txtZAIKO_KOSU = CType(Me.Detail.Controls(25), DataDynamics.ActiveReports.TextBox)
        Me.txtIDO_DKEI = CType(Me.Detail.Controls(26), DataDynamics.ActiveReports.TextBox)
        Me.txtIDO_KOSU = CType(Me.Detail.Controls(27), DataDynamics.ActiveReports.TextBox)
        Me.txtSIIRE_DKEI = CType(Me.Detail.Controls(28), DataDynamics.ActiveReports.TextBox)
        Me.txtSIIRE_KOSU = CType(Me.Detail.Controls(29), DataDynamics.ActiveReports.TextBox)
        Me.Line11 = CType(Me.Detail.Controls(30), DataDynamics.ActiveReports.Line)
        Me.txtURIAGE_KOSU = CType(Me.Detail.Controls(31), DataDynamics.ActiveReports.TextBox)
        Me.shpLineThick = CType(Me.Detail.Controls(32), DataDynamics.ActiveReports.Line)
        Me.Line2 = CType(Me.Detail.Controls(33), DataDynamics.ActiveReports.Line)
        Me.Line21 = CType(Me.Detail.Controls(34), DataDynamics.ActiveReports.Line)
        Me.Line5 = CType(Me.Detail.Controls(35), DataDynamics.ActiveReports.Line)
        Me.Line6 = CType(Me.Detail.Controls(36), DataDynamics.ActiveReports.Line)
        Me.Line7 = CType(Me.Detail.Controls(37), DataDynamics.ActiveReports.Line)
        Me.Line9 = CType(Me.Detail.Controls(38), DataDynamics.ActiveReports.Line)
        Me.Line10 = CType(Me.Detail.Controls(39), DataDynamics.ActiveReports.Line)
        Me.Line12 = CType(Me.Detail.Controls(40), DataDynamics.ActiveReports.Line)
        Me.Line15 = CType(Me.Detail.Controls(41), DataDynamics.ActiveReports.Line)
        Me.Line17 = CType(Me.Detail.Controls(42), DataDynamics.ActiveReports.Line)
        Me.Line22 = CType(Me.Detail.Controls(43), DataDynamics.ActiveReports.Line)
        Me.Line24 = CType(Me.Detail.Controls(44), DataDynamics.ActiveReports.Line)
        Me.Line8 = CType(Me.Detail.Controls(45), DataDynamics.ActiveReports.Line)
        Me.Line19 = CType(Me.GrpFTENPO.Controls(0), DataDynamics.ActiveReports.Line)
    End Sub

End Class
