Partial Class frmShz8PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    '''<summary>
    '''pnlShinkokushoSofu コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents pnlShinkokushoSofu As Framework.UI.JalnorexPanel

    '''<summary>
    '''optNozeichiAddressInyoMotoKbn0 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents optNozeichiAddressInyoMotoKbn0 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optNozeichiAddressInyoMotoKbn1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents optNozeichiAddressInyoMotoKbn1 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optKoujoZeigakuCalc3 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents optKoujoZeigakuCalc3 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optKoujoZeigakuCalc2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents optKoujoZeigakuCalc2 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optKoujoZeigakuCalc1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents optKoujoZeigakuCalc1 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''lblNozeichi1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblNozeichi1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblIchirenCode1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblIchirenCode1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblSeiriCode1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblSeiriCode1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblShinkokuDate1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblShinkokuDate1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblShinkokuKbn1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblShinkokuKbn1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKyokuShitei1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKyokuShitei1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblShido1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblShido1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKbn31 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKbn31 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKbn21 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKbn21 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKbn11 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKbn11 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblSodan1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblSodan1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblShidoDate1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblShidoDate1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblShoryakuDate1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblShoryakuDate1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKakunin1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKakunin1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblTsushinHidukeran1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblTsushinHidukeran1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblGenkinShugi1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblGenkinShugi1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKojiShinkoKijun1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKojiShinkoKijun1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblNobebaraiKijun1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblNobebaraiKijun1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKappuKijun1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKappuKijun1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''JalnorexLine68 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine

    '''<summary>
    '''txtChihoShohizei6_3PKingaku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtChihoShohizei6_3PKingaku As Framework.UI.JalnorexResultNumericEditor

    '''<summary>
    '''lblTokurei1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblTokurei1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblTokurei2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblTokurei2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lbl5Over95Under1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lbl5Over95Under1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lbl5Over95Under2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lbl5Over95Under2 As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblKijunkikanKazeiuriage コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKijunkikanKazeiuriage As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblYen1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblYen1 As Framework.UI.JalnorexLabel

    '''<summary>
    '''txtKijunkikanKazeiuriage コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtKijunkikanKazeiuriage As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''lblChihoShohizei コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblChihoShohizei As Framework.UI.JalnorexLabel

    '''<summary>
    '''JalnorexLine32 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine

    '''<summary>
    '''txtYokinNo1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtYokinNo1 As Framework.UI.JalnorexTextEditor

    '''<summary>
    '''lblTitle2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから コード ビハインド ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblTitle2 As Framework.UI.JalnorexLabel
End Class
