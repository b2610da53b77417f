' Holds shared constants and small lookups for the consumption-tax data layer. The flag codes are
' stored as one-character strings, Integers or Booleans, and some nested classes convert between
' those codes and their Japanese display labels. The outer class cannot be instantiated, so
' callers reach everything through shared members and nested classes. Each GetName first turns its
' Object argument into a string with ShzNullReplace.NStr, then compares strings and returns an
' empty string for any value it does not know. LeftB is a separate helper that cuts text to a
' Shift_JIS byte budget without splitting a character.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("11.1.1")> _
Public Class ShzCommon

#Region " 定数 "

	''' <summary>
	''' Integer form of the corporate/individual split. The nested HojinKojinKbn class expresses the
	''' same split as a Boolean, so callers must compare against the set that matches the stored
	''' type.
	''' </summary>
	Public Const HojinKojinKbnHojin As Integer = 0
	Public Const HojinKojinKbnKojin As Integer = 1

	'納税地信用住所元区分
	Public Const NozeichiAddressInyoMotoKbnNozei As String = "0"
	Public Const NozeichiAddressInyoMotoKbnJigyo As String = "1"

	'税率適用区分
	Public Const ZeiTekiyoKbn4Per As String = "0"
	Public Const ZeiTekiyoKbn6_3Per As String = "1"

	'複数税率区分
	Public Const MultipleZeiritsuKbnNashi As String = "0"
	Public Const MultipleZeiritsuKbnAri As String = "1"

	Public Const FromZai As String = "0"
	Public Const FromShz As String = "1"

#End Region

	''' <summary>
	''' The private constructor blocks creating ShzCommon itself. The nested classes declare no
	''' constructor, so they keep their default public ones.
	''' </summary>
	Private Sub New()
	End Sub

	''' <summary>
	''' バイト数でLEFT処理を行う
	''' </summary>
	Public Shared Function LeftB(ByVal str As String, ByVal byteCount As Integer) As String
		' Builds the result one character at a time and measures the Shift_JIS byte length after
		' each append, so a two-byte character is never cut in half. Example with byteCount 2 and
		' "aあb": "a" measures 1 byte and "aあ" measures 3, which is over 2, so "a" is returned. For
		' non-empty input, a byteCount of 0 or less returns an empty string. Passing Nothing for
		' str throws when ToCharArray is called.
		Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
		Dim b As New System.Text.StringBuilder()
		Dim c As Char
		For Each c In str.ToCharArray()
			b.Append(c)
			If sjis.GetByteCount(b.ToString()) = byteCount Then
				Return b.ToString()
			ElseIf sjis.GetByteCount(b.ToString()) > byteCount Then
				' b.Length counts characters, not bytes, so this removes exactly the one character
				' whose bytes pushed the total past the limit.
				Return b.ToString().Substring(0, b.Length - 1)
			End If
		Next
		' Reached when the whole input fits within byteCount, which includes empty input returning
		' an empty string.
		Return b.ToString()
	End Function

#Region " CLASS＝申告書関連 "
#Region " CLASS＝課税区分 "
	Public Class KazeiKbn
		Public Const Menzei As String = "0"
		Public Const KaniKazei As String = "1"
		Public Const HonzokuKazei As String = "2"
	End Class
#End Region

#Region " CLASS＝上書立注（単なる意図の表現のみのクラス） "
	Public Class OverWrite
		Public Const Inyo As Boolean = False
		Public Const Uwagaki As Boolean = True
	End Class
#End Region

#Region " CLASS＝消費税経理処理方法 "
	Public Class ShohizeiShoriHoho
		Public Const Sotozei As String = "0"
		Public Const Uchizei As String = "1"
		Public Const BettoNyuryoku As String = "2"
		Public Const ZeiKeisanNashiZeikomi As String = "3"
	End Class
#End Region

#Region " CLASS＝銀行区分(金融機関情報) "
	Public Class BankKbn
		Public Const Ginko As String = "1"
		Public Const Kinko As String = "2"
		Public Const Kumiai As String = "3"
		Public Const Nokyo As String = "4"
		Public Const Gyokyo As String = "5"

		Public Shared Function GetName(ByVal code As Object) As String
			Dim buf As String = ShzNullReplace.NStr(code, False)
			' The branches compare against string literals rather than the constants above, so
			' both must be kept in step if a code changes.
			If buf = "1" Then Return "銀行"
			If buf = "2" Then Return "金庫"
			If buf = "3" Then Return "組合"
			If buf = "4" Then Return "農協"
			If buf = "5" Then Return "漁協"

			Return ""
		End Function
	End Class
#End Region

#Region " CLASS＝支店区分(金融機関情報) "
	Public Class ShitenKbn
		Public Const Honten As String = "1"
		Public Const Shiten As String = "2"
		Public Const Honsyo As String = "3"
		Public Const Shisyo As String = "4"
		Public Const Shuchojo As String = "5"

		Public Shared Function GetName(ByVal code As Object) As String
			Dim buf As String = ShzNullReplace.NStr(code, False)
			If buf = "1" Then Return "本店"
			If buf = "2" Then Return "支店"
			If buf = "3" Then Return "本所"
			If buf = "4" Then Return "支所"
			If buf = "5" Then Return "出張所"

			Return ""
		End Function
	End Class

#End Region

#Region " CLASS＝預金区分(金融機関情報) "
	Public Class YokinKbn
		Public Const Futsu As String = "普通"
		Public Const Touza As String = "当座"
		Public Const NouzeiJunbi As String = "納税準備"
		Public Const Tsuchi As String = "通知"
		Public Const Betsudan As String = "別段"
		Public Const Chochiku As String = "貯蓄"
		Public Const Sonota As String = "その他"

		Public Shared Function GetName(ByVal code As Object) As String
			Dim buf As String = ShzNullReplace.NStr(code, False)
			' Unlike the other GetName methods, this one maps a deposit-type label to its code.
			' Codes 7 and 8 are never produced, and Sonota yields "9".
			If buf = Futsu Then Return "1"
			If buf = Touza Then Return "2"
			If buf = NouzeiJunbi Then Return "3"
			If buf = Tsuchi Then Return "4"
			If buf = Betsudan Then Return "5"
			If buf = Chochiku Then Return "6"
			If buf = Sonota Then Return "9"

			Return ""
		End Function
	End Class

#End Region

#Region " CLASS＝控除税額計算種別 "
	Public Class KoujoZeigakuCalc
		Public Const KobetsuTaio As String = "1"
		Public Const IkkatsuHirei As String = "2"
		Public Const ZengakuKojo As String = "3"
		Public Const Niwaritokurei As String = "8"
	End Class
#End Region

#Region " CLASS＝申告書区分(申告書管理情報) "
	Public Class ShinkokushoShuruiKbn
		Public Const AoiroIppan As String = "0"
		Public Const AoiroHudosan As String = "1"
		Public Const AoiroIgyo As String = "2"
		Public Const AoiroNogyo As String = "3"
		Public Const ShushiIppan As String = "4"
		Public Const ShushiHudosan As String = "5"
		Public Const ShushiIgyo As String = "6"
		Public Const ShushiNogyo As String = "7"
	End Class
#End Region

#Region " CLASS＝申告書区分(申告書管理情報) "
	Public Class ShinkokushoKbn
		Public Const Kakutei As String = "1"
		Public Const Tyukan As String = "2"
		Public Const SyuseiKakutei As String = "3"
		Public Const SyuseiTyukan As String = "4"

		Public Shared Function GetName(ByVal code As Object) As String
			Dim buf As String = ShzNullReplace.NStr(code, False)
			If buf = "1" Then Return "確定"
			If buf = "2" Then Return "中間"
			If buf = "3" Then Return "修正確定"
			If buf = "4" Then Return "修正中間"

			Return ""
		End Function
	End Class
#End Region

#Region " CLASS＝納付義務免除割合 "
	Public Class MinashiKbn

		Public Const per90 As String = "1"
		Public Const per80 As String = "2"
		Public Const per70 As String = "3"
		Public Const per60 As String = "4"
		Public Const per50 As String = "5"
		Public Const Per40 As String = "6"

		Public Shared Function GetName(ByVal minashiKubun As Object) As String
			Dim minashiName As String = ShzNullReplace.NStr(minashiKubun, False)

			' Worked example: GetRate(GetName("2")) first gives "80%" and then 0.8. An unknown
			' code gives "", which GetRate turns into 1.
			If minashiName = per90 Then Return "90%"
			If minashiName = per80 Then Return "80%"
			If minashiName = per70 Then Return "70%"
			If minashiName = per60 Then Return "60%"
			If minashiName = per50 Then Return "50%"
			If minashiName = Per40 Then Return "40%"

			Return ""
		End Function

		Public Shared Function GetRate(ByVal name As Object) As Decimal
			Dim minashiName As String = ShzNullReplace.NStr(name, False)

			If minashiName = "90%" Then Return 0.9D
			If minashiName = "80%" Then Return 0.8D
			If minashiName = "70%" Then Return 0.7D
			If minashiName = "60%" Then Return 0.6D
			If minashiName = "50%" Then Return 0.5D
			If minashiName = "40%" Then Return 0.4D

			' Any unrecognized label, including the empty string from GetName, yields 1 rather
			' than zero, so an amount multiplied by it stays unchanged.
			Return 1D
		End Function
	End Class
#End Region

#Region " CLASS＝申告書区分(申告書管理情報) "
	Public Class HojinKojinKbn
		Public Const Hojin As Boolean = False
		Public Const Kojin As Boolean = True

		''' <summary>
		''' The two branches cover both Boolean values, so every input returns a label.
		''' </summary>
		Public Overloads Shared Function GetName(ByVal kbn As Boolean) As String
			If kbn = Hojin Then Return "法人"
			If kbn = Kojin Then Return "個人"
		End Function
	End Class
#End Region

#Region " CLASS＝過怠税該当区分(消費税一般用都度) "
	Public Class KasanzeiGaitoKbn
		Public Const GaitoNashi As String = "0"
		Public Const Funofu As String = "1"
		Public Const Musinkoku As String = "2"
		Public Const Kasyosinkoku As String = "3"
	End Class
#End Region

#Region " CLASS＝納付書申告区分 "
	Public Class NofushoShinkokuKbn
		''' <summary>
		''' The same filing kinds use different codes here than in ShinkokushoKbn. Kakutei is "3"
		''' here but "1" there, while Tyukan is "2" in both, so values must not be passed between
		''' the two sets.
		''' </summary>
		Public Const Yotei1 As String = "0"
		Public Const Yotei2 As String = "1"
		Public Const Tyukan As String = "2"
		Public Const Kakutei As String = "3"
		Public Const Syusei As String = "4"
		Public Const Kosei As String = "5"
		Public Const Kettei As String = "6"
		Public Const Sonota As String = "7"
	End Class
#End Region

#Region " CLASS＝申告書用紙区分 "
	''' <summary>
	''' Two constant sets share this class and overlap in value. Kbn0 and H09April are both "0",
	''' V272 and H27October are both "3", and Kbn4 and R01October are both "4", so a stored value
	''' alone cannot show which set it came from.
	''' </summary>
	Public Class ShinkokushoYoshikiKbn
		''' <summary>
		''' 平成9年1月から平成9年3月まで
		''' </summary>
		Public Const Kbn0 As String = "0"
		''' <summary>
		''' 平成9年4月以降４％
		''' </summary>
		Public Const Kbn1 As String = "1"
		''' <summary>
		''' 平成9年4月以降６．３％
		''' </summary>
		Public Const Kbn2 As String = "2"
		''' <summary>
		''' 平成２７年２月以降６．３％
		''' </summary>
		Public Const V272 As String = "3"
		''' <summary>
		''' 平成２７年１０月以降１１法人、８軽減対応２中間の場合
		''' </summary>
		Public Const Kbn4 As String = "4"

		'申告書区分（Ippan.ShinkokushoKubun　課税期間の始期から1年で分ける)

		'0:平成９年４月から平成２６年３月までの間に終了する課税期間に適用する様式
		Public Const H09April As String = "0"

		'1:平成２６年４月から平成２７年２月までの間に終了する課税期間に適用する様式
		Public Const H26April As String = "1"

		'2:平成２７年３月より平成２７年８月までの間に終了する課税期間に適用する様式
		Public Const H27April As String = "2"

		'3:平成２７年１０月より平成２８年９月までの間に終了する課税期間に適用する様式
		Public Const H27October As String = "3"

		'4:平成２８年１０月より平成３０年９月までの間に終了する課税期間に適用する様式
		Public Const R01October As String = "4"

		'5:平成30年10月より令和２年(2020年)3月までの間に終了する課税期間に適用する様式
		Public Const R02April As String = "5"

		'6:令和05年10月より令和05年(2023年)03月までの間に終了する課税期間に適用する様式
		Public Const R05October As String = "6"

	End Class

	Public Class KanpuYoshikiKbn
		Public Const ShiireKojo As String = "0"
		Public Const KanpuShinkoku As String = "1"
	End Class

#End Region

#Region " CLASS＝付表用紙区分 "
	Public Class FuhyoYoshikiKbn
		''' <summary>
		''' 平成9年1月から平成10年3月まで
		''' </summary>
		Public Const Kbn0 As String = "0"
		''' <summary>
		''' 平成9年4月以降
		''' </summary>
		Public Const Kbn1 As String = "1"

		''' <summary>
		''' These reuse the values "0" and "1" of Kbn0 and Kbn1 in the same class, so single versus
		''' multiple rate is told apart only by which constant the caller compares with.
		''' </summary>
		Public Const ZeiritsuTanitsu As String = "0"
		Public Const ZeiritsuFukusu As String = "1"

	End Class
#End Region

#End Region

#Region " CLASS＝申告書入力関連 "

#Region " CLASS＝特定課税仕入区分 "
	Public Class TokuKazeiShiireKbn
		''' <summary>
		''' 平成9年1月から平成10年3月まで
		''' </summary>
		Public Const Kbn0 As String = "0"
		''' <summary>
		''' 平成9年4月以降
		''' </summary>
		Public Const Kbn1 As String = "1"
	End Class
#End Region

#Region " CLASS＝個別対応方式用の重複適用計算区分 "
	Public Class NiwaritokureiKbn
		''' <summary>
		''' 積み上げ計算
		''' </summary>
		Public Const Kbn0 As Boolean = False
		''' <summary>
		''' 重複計算した値を従とする
		''' </summary>
		Public Const Kbn1 As Boolean = True
	End Class
#End Region

#End Region

	''' <summary>
	''' データ種類の定義
	''' </summary>
	Public Enum DataShurui
		''' <summary>
		''' Members without explicit values take 0, 1 and 2 in order. As a result Ippan, Fudosan and
		''' Nogyo equal _0_申告_Ver1, _1_決算_Ver1 and _2_中間_Ver1, and NOUGYOU is another name for
		''' Nogyo. Converting a value back to its name may therefore give any of its aliases.
		''' </summary>
		Ippan
		Fudosan
		Nogyo
		NOUGYOU = Nogyo
		_0_申告_Ver1 = 0
		_1_決算_Ver1 = 1
		_2_中間_Ver1 = 2
	End Enum

End Class
