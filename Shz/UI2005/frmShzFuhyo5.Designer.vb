Partial Class frmShzFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents JalnorexPanel2 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel1 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents txtShiireritsu2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtShiireritsu1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo18 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKeisansikiSelect As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblJigyoshaCase17 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase16 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase15 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriagedakaSyohizeiKeisan As Framework.UI.JalnorexLabel
    Friend WithEvents txt5shuJigyoWariai As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt4shuJigyoWariai As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt3shuJigyoWariai As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt2shuJigyoWariai As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt1shuJigyoWariai As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txt1shuJigyo1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txt2shuJigyo1 As Framework.UI.JalnorexNumericEditor
End Class
