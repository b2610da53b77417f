Partial Class frmShzVR030Fuhyo23
	Inherits frmShz8PerTreePageBase

	'''<summary>
	'''txtFhyo2_3Kingaku26B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku26B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku25B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku25B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku24B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku24B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku22B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku22B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku21B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku21B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku20B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku20B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku19B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku19B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku18B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku18B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku17B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku17B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku16B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku16B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku15B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku15B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku14B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku14B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku13B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku13B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku10B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku10B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku26A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku26A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku25A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku25A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku24A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku24A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku22A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku22A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku21A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku21A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku20A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku20A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku19A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku19A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku18A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku18A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku17A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku17A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku16A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku16A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku15A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku15A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku14A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku14A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku13A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku13A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku10A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku10A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''lblTotalC1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblTotalC1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblTotalC2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblTotalC2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblZeiritsuB1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblZeiritsuB1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblZeiritsuB2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblZeiritsuB2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblZeiritsuA1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblZeiritsuA1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''JalnorexLine31 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine31 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''JalnorexLine32 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine32 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''lblFhyo2_3Kingaku24No2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24No2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku22No2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku22No2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x3 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x3 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x6x2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x6x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x6x1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x6x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x3 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x3 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x6x2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x6x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x6x1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x6x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''uclFixGuide コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents uclFixGuide As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide

	'''<summary>
	'''JalnorexLine67 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine67 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''JalnorexLine66 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine66 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''JalnorexLine69 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine69 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''JalnorexLine68 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine68 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''lblFhyo2_3Kingaku11 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku11 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku12 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku12 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku12No コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku12No As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku11No コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku11No As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''JalnorexLine73 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine73 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''JalnorexLine72 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine72 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''txtFhyo2_3Kingaku12B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku12B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku11B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku11B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku12C コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku12C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku11C コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku11C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

	'''<summary>
	'''lblKazeiUriageRateNo コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblKazeiUriageRateNo As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku21No2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku21No2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x8x2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x8x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x8x1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x8x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x7 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x7 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x8x2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x8x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x8x1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x8x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x7 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x7 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''txtFhyo2_3Kingaku1B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku1B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku1A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku1A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku9B コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku9B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''txtFhyo2_3Kingaku9A コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku9A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

	'''<summary>
	'''lblFhyo2_3Kingaku23x2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku23x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku23x1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku23x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku23No2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku23No2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku23No1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku23No1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''JalnorexLine59 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents JalnorexLine59 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

	'''<summary>
	'''lblFhyo2_3Kingaku25x10x2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x10x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x10x2 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x10x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x10x1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x10x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x10x1 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x10x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku25x9 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku25x9 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''lblFhyo2_3Kingaku24x9 コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents lblFhyo2_3Kingaku24x9 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

	'''<summary>
	'''txtFhyo2_3Kingaku23C コントロール。
	'''</summary>
	'''<remarks>
	'''自動生成されたフィールド。
	'''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
	'''</remarks>
	Friend WithEvents txtFhyo2_3Kingaku23C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor


End Class
