Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' VR030帳票用データクラス
''' </summary>
Public Class ShzVR030TeiOutResultData
	Inherits ResultData

	''' <summary>
	''' Holds one data set per form or schedule of the VR030 report, and owns all of them: every
	''' set held here when Dispose runs is disposed with this object.
	''' </summary>
	Private _ShzKomonsakiInfo As ShzKomonsakiInfoData
	''' <summary>
	''' Backing field for ShzKomonsakiKeiriTantosha. Like each field from _ShzKomonsakiInfo down to
	''' _ShzV272KazeiShiire, GetAllDataSet merges its set without testing for Nothing, so it has to
	''' keep holding an instance.
	''' </summary>
	Private _ShzKomonsakiKeiriTantosha As ShzKomonsakiKeiriTantoshaData
	''' <summary>
	''' Read through the ShzBase property, which FindDataSet returns for the key "ShzBaseData". Like
	''' its neighbours, it is created in the constructor and never created again on demand.
	''' </summary>
	Private _ShzBase As ShzBaseData
	''' <summary>
	''' FindDataSet returns each of these sets under its own type name, for example
	''' "ShzKanpuShisanData" for _ShzKanpuShisan, and never under the field or property name.
	''' </summary>
	Private _ShzKanpuMeisaisho As ShzKanpuMeisaishoData
	Private _ShzKanpuShisan As ShzKanpuShisanData
	Private _ShzKanpuShiireKingaku As ShzKanpuShiireKingakuData
	Private _ShzKanpuYushutsu As ShzKanpuYushutsuData
	''' <summary>
	''' GetAllDataSet merges these sets in the order declared here. Where one of them shares a keyed
	''' table name with a set merged later, rows with equal keys end up holding the later set's
	''' values.
	''' </summary>
	Private _Shz8perFhyo4Kani As Shz8perFhyo4KaniData
	Private _Shz8perJigyoKazei As Shz8perJigyoKazeiData
	Private _Shz8perNogyoKazei As Shz8perNogyoKazeiData
	Private _Shz8perFudosanKazei As Shz8perFudosanKazeiData
	Private _Shz8perKazeiUriage As Shz8perKazeiUriageData
	Private _Shz8perKazeiShiire As Shz8perKazeiShiireData
	Private _Shz6ShuFhyo5Kani As Shz6ShuFhyo5KaniData
	''' <summary>
	''' The field and property names drop the underscore that the type name Shz6ShuFhyo5_2KaniData
	''' keeps. A text search for "Fhyo5_2" finds the type and its FindDataSet case but not this
	''' field or its property.
	''' </summary>
	Private _Shz6ShuFhyo52Kani As Shz6ShuFhyo5_2KaniData
	Private _Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData
	Private _ShzV272Fhyo1Ippan As ShzV272Fhyo1IppanData
	Private _ShzV272Fhyo2Ippan As ShzV272Fhyo2IppanData
	''' <summary>
	''' Shz10PerFhyo2_2Ippan and ShzVR030Fhyo2_2Ippan keep the underscore in their field names, but
	''' this one does not, although all three type names have it.
	''' </summary>
	Private _ShzV272Fhyo22Ippan As ShzV272Fhyo2_2IppanData
	Private _ShzV272ShinkokushoIppan As ShzV272ShinkokushoIppanData
	Private _ShzV272TokuKazeiShiire As ShzV272TokuKazeiShiireData
	Private _ShzV272JigyoKazei As ShzV272JigyoKazeiData
	Private _ShzV272NogyoKazei As ShzV272NogyoKazeiData
	Private _ShzV272FudosanKazei As ShzV272FudosanKazeiData
	Private _ShzV272KazeiUriage As ShzV272KazeiUriageData
	Private _ShzV272KazeiShiire As ShzV272KazeiShiireData
	''' <summary>
	''' From this field down, GetAllDataSet and Dispose both test each set for Nothing, so clearing
	''' one through its setter is accepted by both methods. A FindDataSet caller still has to handle
	''' the Nothing it then gets back.
	''' </summary>
	Private _Shz10PerT05x01x As Shz10PerT05x01xData
	Private _Shz10PerT05x02x As Shz10PerT05x02xData
	Private _Shz10PerT05x03x As Shz10PerT05x03xData
	''' <summary>
	''' These sets follow the same pattern as the ones above. Each has a property, a constructor
	''' entry, a FindDataSet case keyed by its type name, a checked Merge and a checked Dispose.
	''' </summary>
	Private _Shz10PerFhyo1_1Ippan As Shz10PerFhyo1_1IppanData
	Private _Shz10PerFhyo1_2Ippan As Shz10PerFhyo1_2IppanData
	Private _Shz10PerFhyo2_1Ippan As Shz10PerFhyo2_1IppanData
	Private _Shz10PerFhyo2_2Ippan As Shz10PerFhyo2_2IppanData
	Private _Shz10PerShinkokushoIppan As Shz10PerShinkokushoIppanData
	Private _Shz10PerKazeihyojun As Shz10PerKazeihyojunData
	Private _Shz10PerFhyo4_1Kani As Shz10PerFhyo4_1KaniData
	Private _Shz10PerFhyo4_2Kani As Shz10PerFhyo4_2KaniData
	Private _Shz10PerFhyo5_1Kani As Shz10PerFhyo5_1KaniData
	Private _Shz10PerFhyo5_2Kani As Shz10PerFhyo5_2KaniData
	Private _Shz10PerShinkokushoKani As Shz10PerShinkokushoKaniData
	Private _Shz10PerKazeiJigyo As Shz10PerKazeiJigyoData
	Private _Shz10PerKazeiNogyo As Shz10PerKazeiNogyoData
	Private _Shz10PerKazeiFudosan As Shz10PerKazeiFudosanData
	Private _Shz10PerKazeiUriage As Shz10PerKazeiUriageData
	Private _Shz10PerKazeiShiire As Shz10PerKazeiShiireData
	''' <summary>
	''' Adding another set takes a field here, a property, a New in the constructor, a case in
	''' FindDataSet, a Merge in GetAllDataSet and a Dispose call. Leaving one out makes that set
	''' unreachable by key, missing from the merged result or left undisposed.
	''' </summary>
	Private _ShzVR030Fhyo1_3Ippan As ShzVR030Fhyo1_3IppanData
	Private _ShzVR030Fhyo2_1Ippan As ShzVR030Fhyo2_1IppanData
	Private _ShzVR030Fhyo2_2Ippan As ShzVR030Fhyo2_2IppanData
	Private _ShzVR030Fhyo2_3Ippan As ShzVR030Fhyo2_3IppanData
	Private _ShzVR030Fhyo4_3Kani As ShzVR030Fhyo4_3KaniData
	Private _ShzVR030Fhyo5_3Kani As ShzVR030Fhyo5_3KaniData

	''' <summary>
	''' コンストラクタ
	''' </summary>
	Public Sub New()
		' Every set is created here, so a fresh instance never returns Nothing from a
		' property. Callers can fill tables without creating sets first.
		ShzKomonsakiInfo = New ShzKomonsakiInfoData
		' Each New is independent of the others. The order follows the field order, but no set
		' relies on another having been created first.
		ShzKomonsakiKeiriTantosha = New ShzKomonsakiKeiriTantoshaData
		ShzBase = New ShzBaseData
		ShzKanpuMeisaisho = New ShzKanpuMeisaishoData
		ShzKanpuShisan = New ShzKanpuShisanData
		ShzKanpuShiireKingaku = New ShzKanpuShiireKingakuData
		ShzKanpuYushutsu = New ShzKanpuYushutsuData
		Shz8perFhyo4Kani = New Shz8perFhyo4KaniData
		Shz8perJigyoKazei = New Shz8perJigyoKazeiData
		Shz8perNogyoKazei = New Shz8perNogyoKazeiData
		Shz8perFudosanKazei = New Shz8perFudosanKazeiData
		Shz8perKazeiUriage = New Shz8perKazeiUriageData
		Shz8perKazeiShiire = New Shz8perKazeiShiireData
		Shz6ShuFhyo5Kani = New Shz6ShuFhyo5KaniData
		Shz6ShuFhyo52Kani = New Shz6ShuFhyo5_2KaniData
		Shz6ShuShinkokushoKani = New Shz6ShuShinkokushoKaniData
		ShzV272Fhyo1Ippan = New ShzV272Fhyo1IppanData
		ShzV272Fhyo2Ippan = New ShzV272Fhyo2IppanData
		ShzV272Fhyo22Ippan = New ShzV272Fhyo2_2IppanData
		ShzV272ShinkokushoIppan = New ShzV272ShinkokushoIppanData
		ShzV272TokuKazeiShiire = New ShzV272TokuKazeiShiireData
		ShzV272JigyoKazei = New ShzV272JigyoKazeiData
		ShzV272NogyoKazei = New ShzV272NogyoKazeiData
		ShzV272FudosanKazei = New ShzV272FudosanKazeiData
		ShzV272KazeiUriage = New ShzV272KazeiUriageData
		ShzV272KazeiShiire = New ShzV272KazeiShiireData
		' The 10% and VR030 sets are also created here, so their Nothing checks in GetAllDataSet
		' and Dispose only come into play once a caller has stored Nothing through a setter.
		Shz10PerT05x01x = New Shz10PerT05x01xData
		Shz10PerT05x02x = New Shz10PerT05x02xData
		Shz10PerT05x03x = New Shz10PerT05x03xData
		Shz10PerFhyo1_1Ippan = New Shz10PerFhyo1_1IppanData
		Shz10PerFhyo1_2Ippan = New Shz10PerFhyo1_2IppanData
		Shz10PerFhyo2_1Ippan = New Shz10PerFhyo2_1IppanData
		Shz10PerFhyo2_2Ippan = New Shz10PerFhyo2_2IppanData
		Shz10PerShinkokushoIppan = New Shz10PerShinkokushoIppanData
		Shz10PerKazeihyojun = New Shz10PerKazeihyojunData
		Shz10PerFhyo4_1Kani = New Shz10PerFhyo4_1KaniData
		Shz10PerFhyo4_2Kani = New Shz10PerFhyo4_2KaniData
		Shz10PerFhyo5_1Kani = New Shz10PerFhyo5_1KaniData
		Shz10PerFhyo5_2Kani = New Shz10PerFhyo5_2KaniData
		Shz10PerShinkokushoKani = New Shz10PerShinkokushoKaniData
		Shz10PerKazeiJigyo = New Shz10PerKazeiJigyoData
		Shz10PerKazeiNogyo = New Shz10PerKazeiNogyoData
		Shz10PerKazeiFudosan = New Shz10PerKazeiFudosanData
		Shz10PerKazeiUriage = New Shz10PerKazeiUriageData
		Shz10PerKazeiShiire = New Shz10PerKazeiShiireData
		' A set created here but given no FindDataSet case would still be merged and disposed, but
		' callers could not fetch it by key.
		ShzVR030Fhyo1_3Ippan = New ShzVR030Fhyo1_3IppanData
		ShzVR030Fhyo2_1Ippan = New ShzVR030Fhyo2_1IppanData
		ShzVR030Fhyo2_2Ippan = New ShzVR030Fhyo2_2IppanData
		ShzVR030Fhyo2_3Ippan = New ShzVR030Fhyo2_3IppanData
		ShzVR030Fhyo4_3Kani = New ShzVR030Fhyo4_3KaniData
		ShzVR030Fhyo5_3Kani = New ShzVR030Fhyo5_3KaniData
	End Sub

	''' <summary>
	''' 顧問先情報取得用プロパティ
	''' </summary>
	Public Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
		Get
			' The getter hands out the held instance itself. Rows a caller adds through it land in
			' the same set that FindDataSet returns, GetAllDataSet merges and Dispose releases.
			Return _ShzKomonsakiInfo
		End Get
		Set(ByVal Value As ShzKomonsakiInfoData)
			' Assigning replaces the held set without disposing the previous one. That
			' instance stays the caller's to release, and the new one is disposed by Dispose.
			_ShzKomonsakiInfo = Value
		End Set
	End Property

	''' <summary>
	''' 顧問先経理担当者取得用プロパティ
	''' </summary>
	Public Property ShzKomonsakiKeiriTantosha() As ShzKomonsakiKeiriTantoshaData
		Get
			Return _ShzKomonsakiKeiriTantosha
		End Get
		Set(ByVal Value As ShzKomonsakiKeiriTantoshaData)
			' Storing Nothing is accepted here. FindDataSet then returns Nothing for
			' "ShzKomonsakiKeiriTantoshaData", the same result it gives for an unknown key.
			_ShzKomonsakiKeiriTantosha = Value
		End Set
	End Property

	''' <summary>
	''' Shz_基本情報取得用プロパティ
	''' </summary>
	Public Property ShzBase() As ShzBaseData
		Get
			' FindDataSet, GetAllDataSet and Dispose all read this set through the property, not
			' the field, so any code added to this getter also runs during lookup, merging and
			' disposal.
			Return _ShzBase
		End Get
		Set(ByVal Value As ShzBaseData)
			' A replacement must be a ShzBaseData or a subclass of it. From then on, FindDataSet,
			' GetAllDataSet and Dispose pick up the new instance through this property.
			' GetAllDataSet merges it without a Nothing test, so it needs a real instance.
			_ShzBase = Value
		End Set
	End Property

	''' <summary>
	''' 還付明細書情報取得用プロパティ
	''' </summary>
	Public Property ShzKanpuMeisaisho() As ShzKanpuMeisaishoData
		Get
			Return _ShzKanpuMeisaisho
		End Get
		Set(ByVal Value As ShzKanpuMeisaishoData)
			_ShzKanpuMeisaisho = Value
		End Set
	End Property

	''' <summary>
	''' 還付資産
	''' </summary>
	Public Property ShzKanpuShisan() As ShzKanpuShisanData
		Get
			Return _ShzKanpuShisan
		End Get
		Set(ByVal Value As ShzKanpuShisanData)
			_ShzKanpuShisan = Value
		End Set
	End Property

	''' <summary>
	''' 還付仕入金額
	''' </summary>
	Public Property ShzKanpuShiireKingaku() As ShzKanpuShiireKingakuData
		Get
			Return _ShzKanpuShiireKingaku
		End Get
		Set(ByVal Value As ShzKanpuShiireKingakuData)
			_ShzKanpuShiireKingaku = Value
		End Set
	End Property

	''' <summary>
	''' 還付輸出額
	''' </summary>
	Public Property ShzKanpuYushutsu() As ShzKanpuYushutsuData
		Get
			' No getter creates a set on demand. If the setter stored Nothing, Nothing comes back
			' here and from FindDataSet.
			Return _ShzKanpuYushutsu
		End Get
		Set(ByVal Value As ShzKanpuYushutsuData)
			_ShzKanpuYushutsu = Value
		End Set
	End Property

	''' <summary>
	''' 8%付表4（簡易用）情報
	''' </summary>
	Public Property Shz8perFhyo4Kani() As Shz8perFhyo4KaniData
		Get
			Return _Shz8perFhyo4Kani
		End Get
		Set(ByVal Value As Shz8perFhyo4KaniData)
			' Nothing checks the assigned instance. A set with no tables is accepted and adds
			' nothing to the result of GetAllDataSet.
			_Shz8perFhyo4Kani = Value
		End Set
	End Property

	''' <summary>
	''' 8%課税用売上関連項目明細書 第二種事業用取得用プロパティ
	''' </summary>
	Public Property Shz8perJigyoKazei() As Shz8perJigyoKazeiData
		Get
			Return _Shz8perJigyoKazei
		End Get
		Set(ByVal Value As Shz8perJigyoKazeiData)
			_Shz8perJigyoKazei = Value
		End Set
	End Property

	''' <summary>
	''' 8%課税用売上関連項目明細書 第二種農業用取得用プロパティ
	''' </summary>
	Public Property Shz8perNogyoKazei() As Shz8perNogyoKazeiData
		Get
			Return _Shz8perNogyoKazei
		End Get
		Set(ByVal Value As Shz8perNogyoKazeiData)
			_Shz8perNogyoKazei = Value
		End Set
	End Property

	''' <summary>
	''' 8%課税用売上関連項目明細書 第二種不動産用取得用プロパティ
	''' </summary>
	Public Property Shz8perFudosanKazei() As Shz8perFudosanKazeiData
		Get
			Return _Shz8perFudosanKazei
		End Get
		Set(ByVal Value As Shz8perFudosanKazeiData)
			_Shz8perFudosanKazei = Value
		End Set
	End Property

	''' <summary>
	''' 8%課税用売上関連項目明細書 その他の事業用取得用プロパティ
	''' </summary>
	Public Property Shz8perKazeiUriage() As Shz8perKazeiUriageData
		Get
			Return _Shz8perKazeiUriage
		End Get
		Set(ByVal Value As Shz8perKazeiUriageData)
			_Shz8perKazeiUriage = Value
		End Set
	End Property

	''' <summary>
	''' 8%課税用売上関連項目明細書 その他の事業用取得用プロパティ
	''' </summary>
	''' <value>仕入の分</value>
	Public Property Shz8perKazeiShiire() As Shz8perKazeiShiireData
		Get
			Return _Shz8perKazeiShiire
		End Get
		Set(ByVal Value As Shz8perKazeiShiireData)
			_Shz8perKazeiShiire = Value
		End Set
	End Property

	''' <summary>
	''' 6種付表5（簡易用）情報
	''' </summary>
	Public Property Shz6ShuFhyo5Kani() As Shz6ShuFhyo5KaniData
		Get
			Return _Shz6ShuFhyo5Kani
		End Get
		Set(ByVal Value As Shz6ShuFhyo5KaniData)
			' This set is one of those merged without a Nothing test, so clearing it here leaves
			' GetAllDataSet without the instance it expects. Dispose still skips it.
			_Shz6ShuFhyo5Kani = Value
		End Set
	End Property

	''' <summary>
	''' 6種付表5-2（簡易用）情報
	''' </summary>
	Public Property Shz6ShuFhyo52Kani() As Shz6ShuFhyo5_2KaniData
		Get
			' Looked up in FindDataSet by the type name "Shz6ShuFhyo5_2KaniData", which
			' differs from this property's name.
			Return _Shz6ShuFhyo52Kani
		End Get
		Set(ByVal Value As Shz6ShuFhyo5_2KaniData)
			_Shz6ShuFhyo52Kani = Value
		End Set
	End Property

	''' <summary>
	''' 6種申告書（簡易用）情報
	''' </summary>
	Public Property Shz6ShuShinkokushoKani() As Shz6ShuShinkokushoKaniData
		Get
			Return _Shz6ShuShinkokushoKani
		End Get
		Set(ByVal Value As Shz6ShuShinkokushoKaniData)
			_Shz6ShuShinkokushoKani = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272付表1（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzV272Fhyo1Ippan() As ShzV272Fhyo1IppanData
		Get
			Return _ShzV272Fhyo1Ippan
		End Get
		Set(ByVal Value As ShzV272Fhyo1IppanData)
			_ShzV272Fhyo1Ippan = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272付表2（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzV272Fhyo2Ippan() As ShzV272Fhyo2IppanData
		Get
			Return _ShzV272Fhyo2Ippan
		End Get
		Set(ByVal Value As ShzV272Fhyo2IppanData)
			_ShzV272Fhyo2Ippan = Value
		End Set
	End Property

	''' <summary>
	''' Shz_付表2-2（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzV272Fhyo22Ippan() As ShzV272Fhyo2_2IppanData
		Get
			' The property name drops the underscore that its type name
			' Shz6ShuFhyo5_2KaniData-style types keep. FindDataSet looks this set up by
			' "ShzV272Fhyo2_2IppanData", not by the property name.
			Return _ShzV272Fhyo22Ippan
		End Get
		Set(ByVal Value As ShzV272Fhyo2_2IppanData)
			_ShzV272Fhyo22Ippan = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272消費税申告書（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzV272ShinkokushoIppan() As ShzV272ShinkokushoIppanData
		Get
			Return _ShzV272ShinkokushoIppan
		End Get
		Set(ByVal Value As ShzV272ShinkokushoIppanData)
			' The property type fixes what can be stored. A set of another Data type cannot be
			' assigned here, even if its table layout is the same.
			_ShzV272ShinkokushoIppan = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272特例を受ける場合の仕入れに係る消費税計算表用取得用プロパティ
	''' </summary>
	Public Property ShzV272TokuKazeiShiire() As ShzV272TokuKazeiShiireData
		Get
			Return _ShzV272TokuKazeiShiire
		End Get
		Set(ByVal Value As ShzV272TokuKazeiShiireData)
			_ShzV272TokuKazeiShiire = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272課税売上割合に準ずる割合に係る計算書 第二種事業用取得用プロパティ
	''' </summary>
	Public Property ShzV272JigyoKazei() As ShzV272JigyoKazeiData
		Get
			Return _ShzV272JigyoKazei
		End Get
		Set(ByVal Value As ShzV272JigyoKazeiData)
			_ShzV272JigyoKazei = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272課税売上割合に準ずる割合に係る計算書 第二種農業用取得用プロパティ
	''' </summary>
	Public Property ShzV272NogyoKazei() As ShzV272NogyoKazeiData
		Get
			Return _ShzV272NogyoKazei
		End Get
		Set(ByVal Value As ShzV272NogyoKazeiData)
			_ShzV272NogyoKazei = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272課税売上割合に準ずる割合に係る計算書 第二種不動産用取得用プロパティ
	''' </summary>
	Public Property ShzV272FudosanKazei() As ShzV272FudosanKazeiData
		Get
			Return _ShzV272FudosanKazei
		End Get
		Set(ByVal Value As ShzV272FudosanKazeiData)
			_ShzV272FudosanKazei = Value
		End Set
	End Property

	''' <summary>
	''' ShzV272課税売上割合に準ずる割合に係る計算書 その他の事業用取得用プロパティ
	''' </summary>
	Public Property ShzV272KazeiUriage() As ShzV272KazeiUriageData
		Get
			Return _ShzV272KazeiUriage
		End Get
		Set(ByVal Value As ShzV272KazeiUriageData)
			_ShzV272KazeiUriage = Value
		End Set
	End Property


	''' <summary>
	''' ShzV272課税売上割合に準ずる割合に係る計算書 その他の事業用取得用プロパティ
	''' </summary>
	Public Property ShzV272KazeiShiire() As ShzV272KazeiShiireData
		Get
			Return _ShzV272KazeiShiire
		End Get
		Set(ByVal Value As ShzV272KazeiShiireData)
			_ShzV272KazeiShiire = Value
		End Set
	End Property

	''' <summary>
	''' 10%帳票用取得プロパティ
	''' </summary>
	Public Property Shz10PerT05x01x() As Shz10PerT05x01xData
		Get
			Return _Shz10PerT05x01x
		End Get
		Set(ByVal Value As Shz10PerT05x01xData)
			' Storing Nothing in this 10% set is tolerated. GetAllDataSet then leaves its tables
			' out and Dispose skips it, while FindDataSet returns Nothing for
			' "Shz10PerT05x01xData".
			_Shz10PerT05x01x = Value
		End Set
	End Property

	''' <summary>
	''' 10%帳票用取得プロパティ
	''' </summary>
	Public Property Shz10PerT05x02x() As Shz10PerT05x02xData
		Get
			Return _Shz10PerT05x02x
		End Get
		Set(ByVal Value As Shz10PerT05x02xData)
			_Shz10PerT05x02x = Value
		End Set
	End Property

	''' <summary>
	''' 10%帳票用取得プロパティ
	''' </summary>
	Public Property Shz10PerT05x03x() As Shz10PerT05x03xData
		Get
			Return _Shz10PerT05x03x
		End Get
		Set(ByVal Value As Shz10PerT05x03xData)
			_Shz10PerT05x03x = Value
		End Set
	End Property

	''' <summary>
	''' Shz_10%付表1-1（一般課税用）取得用プロパティ
	''' </summary>
	Public Property Shz10PerFhyo1_1Ippan() As Shz10PerFhyo1_1IppanData
		Get
			Return _Shz10PerFhyo1_1Ippan
		End Get
		Set(ByVal Value As Shz10PerFhyo1_1IppanData)
			_Shz10PerFhyo1_1Ippan = Value
		End Set
	End Property

	''' <summary>
	''' Shz_10%付表1-2（一般課税用）取得用プロパティ
	''' </summary>
	Public Property Shz10PerFhyo1_2Ippan() As Shz10PerFhyo1_2IppanData
		Get
			Return _Shz10PerFhyo1_2Ippan
		End Get
		Set(ByVal Value As Shz10PerFhyo1_2IppanData)
			_Shz10PerFhyo1_2Ippan = Value
		End Set
	End Property

	''' <summary>
	''' Shz_10%付表2-1（一般課税用）取得用プロパティ
	''' </summary>
	Public Property Shz10PerFhyo2_1Ippan() As Shz10PerFhyo2_1IppanData
		Get
			Return _Shz10PerFhyo2_1Ippan
		End Get
		Set(ByVal Value As Shz10PerFhyo2_1IppanData)
			_Shz10PerFhyo2_1Ippan = Value
		End Set
	End Property

	''' <summary>
	''' Shz_10%付表2-2（一般課税用）取得用プロパティ
	''' </summary>
	Public Property Shz10PerFhyo2_2Ippan() As Shz10PerFhyo2_2IppanData
		Get
			Return _Shz10PerFhyo2_2Ippan
		End Get
		Set(ByVal Value As Shz10PerFhyo2_2IppanData)
			_Shz10PerFhyo2_2Ippan = Value
		End Set
	End Property

	''' <summary>
	''' 10%消費税申告書（一般課税用）
	''' </summary>
	Public Property Shz10PerShinkokushoIppan() As Shz10PerShinkokushoIppanData
		Get
			Return _Shz10PerShinkokushoIppan
		End Get
		Set(ByVal Value As Shz10PerShinkokushoIppanData)
			' The new instance becomes the one Dispose releases. Ownership of the instance it
			' replaces passes back to whoever held it.
			_Shz10PerShinkokushoIppan = Value
		End Set
	End Property

	''' <summary>
	''' 10%消費税の確定申告の際の経過措置に係る適用関係書類（確定申告用）（A4縦）
	''' </summary>
	Public Property Shz10PerKazeihyojun() As Shz10PerKazeihyojunData
		Get
			Return _Shz10PerKazeihyojun
		End Get
		Set(ByVal Value As Shz10PerKazeihyojunData)
			_Shz10PerKazeihyojun = Value
		End Set
	End Property

	''' <summary>
	''' Shz_10%付表4-1（簡易用）取得用プロパティ
	''' </summary>
	Public Property Shz10PerFhyo4_1Kani() As Shz10PerFhyo4_1KaniData
		Get
			Return _Shz10PerFhyo4_1Kani
		End Get
		Set(ByVal Value As Shz10PerFhyo4_1KaniData)
			_Shz10PerFhyo4_1Kani = Value
		End Set
	End Property

	''' <summary>
	''' 10%付表4-2（簡易用）
	''' </summary>
	Public Property Shz10PerFhyo4_2Kani() As Shz10PerFhyo4_2KaniData
		Get
			Return _Shz10PerFhyo4_2Kani
		End Get
		Set(ByVal Value As Shz10PerFhyo4_2KaniData)
			_Shz10PerFhyo4_2Kani = Value
		End Set
	End Property

	''' <summary>
	''' Shz_10%付表5-1（簡易用）取得用プロパティ
	''' </summary>
	Public Property Shz10PerFhyo5_1Kani() As Shz10PerFhyo5_1KaniData
		Get
			Return _Shz10PerFhyo5_1Kani
		End Get
		Set(ByVal Value As Shz10PerFhyo5_1KaniData)
			_Shz10PerFhyo5_1Kani = Value
		End Set
	End Property

	''' <summary>
	''' Shz_10%付表5-2（簡易用）取得用プロパティ
	''' </summary>
	Public Property Shz10PerFhyo5_2Kani() As Shz10PerFhyo5_2KaniData
		Get
			Return _Shz10PerFhyo5_2Kani
		End Get
		Set(ByVal Value As Shz10PerFhyo5_2KaniData)
			_Shz10PerFhyo5_2Kani = Value
		End Set
	End Property

	''' <summary>
	''' 10%消費税申告書（簡易用）
	''' </summary>
	Public Property Shz10PerShinkokushoKani() As Shz10PerShinkokushoKaniData
		Get
			Return _Shz10PerShinkokushoKani
		End Get
		Set(ByVal Value As Shz10PerShinkokushoKaniData)
			' Reassigning does not copy rows from the previous set. Whatever the old instance held
			' is gone from this object's lookups and merges.
			_Shz10PerShinkokushoKani = Value
		End Set
	End Property

	''' <summary>
	''' １０％課税用売上関連項目明細書 取得第二種事業用プロパティ
	''' </summary>
	Public Property Shz10PerKazeiJigyo() As Shz10PerKazeiJigyoData
		Get
			Return _Shz10PerKazeiJigyo
		End Get
		Set(ByVal Value As Shz10PerKazeiJigyoData)
			_Shz10PerKazeiJigyo = Value
		End Set
	End Property

	''' <summary>
	''' １０％課税用売上関連項目明細書 取得第二種農業用プロパティ
	''' </summary>
	Public Property Shz10PerKazeiNogyo() As Shz10PerKazeiNogyoData
		Get
			Return _Shz10PerKazeiNogyo
		End Get
		Set(ByVal Value As Shz10PerKazeiNogyoData)
			_Shz10PerKazeiNogyo = Value
		End Set
	End Property

	''' <summary>
	''' １０％課税用売上関連項目明細書 取得第二種不動産用プロパティ
	''' </summary>
	Public Property Shz10PerKazeiFudosan() As Shz10PerKazeiFudosanData
		Get
			Return _Shz10PerKazeiFudosan
		End Get
		Set(ByVal Value As Shz10PerKazeiFudosanData)
			_Shz10PerKazeiFudosan = Value
		End Set
	End Property

	''' <summary>
	''' １０％課税用売上関連項目明細書 取得その他の事業用プロパティ
	''' </summary>
	Public Property Shz10PerKazeiUriage() As Shz10PerKazeiUriageData
		Get
			Return _Shz10PerKazeiUriage
		End Get
		Set(ByVal Value As Shz10PerKazeiUriageData)
			_Shz10PerKazeiUriage = Value
		End Set
	End Property

	''' <summary>
	''' １０％課税用売上関連項目明細書 その他の事業用プロパティ
	''' </summary>
	''' <value>仕入れ分</value>
	Public Property Shz10PerKazeiShiire() As Shz10PerKazeiShiireData
		Get
			Return _Shz10PerKazeiShiire
		End Get
		Set(ByVal Value As Shz10PerKazeiShiireData)
			_Shz10PerKazeiShiire = Value
		End Set
	End Property

	''' <summary>
	''' VR030付表1-3（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzVR030Fhyo1_3Ippan() As ShzVR030Fhyo1_3IppanData
		Get
			Return _ShzVR030Fhyo1_3Ippan
		End Get
		Set(ByVal Value As ShzVR030Fhyo1_3IppanData)
			' Replacing this set leaves an earlier GetAllDataSet result as it was, because the
			' rows merged into that result belong to its own tables. The next call merges the new
			' instance.
			_ShzVR030Fhyo1_3Ippan = Value
		End Set
	End Property

	''' <summary>
	''' VR030付表2-1（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzVR030Fhyo2_1Ippan() As ShzVR030Fhyo2_1IppanData
		Get
			Return _ShzVR030Fhyo2_1Ippan
		End Get
		Set(ByVal Value As ShzVR030Fhyo2_1IppanData)
			_ShzVR030Fhyo2_1Ippan = Value
		End Set
	End Property

	''' <summary>
	''' VR030付表2-2（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzVR030Fhyo2_2Ippan() As ShzVR030Fhyo2_2IppanData
		Get
			Return _ShzVR030Fhyo2_2Ippan
		End Get
		Set(ByVal Value As ShzVR030Fhyo2_2IppanData)
			_ShzVR030Fhyo2_2Ippan = Value
		End Set
	End Property

	''' <summary>
	''' VR030付表2-3（一般課税用）取得用プロパティ
	''' </summary>
	Public Property ShzVR030Fhyo2_3Ippan() As ShzVR030Fhyo2_3IppanData
		Get
			Return _ShzVR030Fhyo2_3Ippan
		End Get
		Set(ByVal Value As ShzVR030Fhyo2_3IppanData)
			_ShzVR030Fhyo2_3Ippan = Value
		End Set
	End Property

	''' <summary>
	''' VR030付表4-3（簡易用）取得用プロパティ
	''' </summary>
	Public Property ShzVR030Fhyo4_3Kani() As ShzVR030Fhyo4_3KaniData
		Get
			Return _ShzVR030Fhyo4_3Kani
		End Get
		Set(ByVal Value As ShzVR030Fhyo4_3KaniData)
			_ShzVR030Fhyo4_3Kani = Value
		End Set
	End Property

	''' <summary>
	''' VR030付表5-3（簡易用）の取得用プロパティ
	''' </summary>
	Public Property ShzVR030Fhyo5_3Kani() As ShzVR030Fhyo5_3KaniData
		Get
			Return _ShzVR030Fhyo5_3Kani
		End Get
		Set(ByVal Value As ShzVR030Fhyo5_3KaniData)
			' Assigning the same instance to two properties would make Dispose release it twice
			' and GetAllDataSet merge it twice, since each property is handled on its own.
			_ShzVR030Fhyo5_3Kani = Value
		End Set
	End Property

	''' <summary>
	''' データセットを取得する
	''' </summary>
	''' <param name="typeDataSetId">指定データ</param>
	''' <returns>データセット</returns>
	Public Overrides Function FindDataSet(ByVal typeDataSetId As String) As DataSet
		' The key is the short type name from GetType(...).Name, without the namespace, such
		' as "ShzBaseData". A property name or a full type name does not match.
		Select Case typeDataSetId
			' Cases are tested from the top and the first equal string returns. Each case names a
			' different type, so at most one can match. For example, "ShzBaseData" fails the first
			' two cases and returns ShzBase at the third.
			Case GetType(ShzKomonsakiInfoData).Name
				' The value is read through the property, so a set swapped in through the setter
				' is what callers receive.
				Return ShzKomonsakiInfo
			Case GetType(ShzKomonsakiKeiriTantoshaData).Name
				Return ShzKomonsakiKeiriTantosha
			Case GetType(ShzBaseData).Name
				Return ShzBase
			Case GetType(ShzKanpuMeisaishoData).Name
				Return ShzKanpuMeisaisho
			Case GetType(ShzKanpuShisanData).Name
				Return ShzKanpuShisan
			Case GetType(ShzKanpuShiireKingakuData).Name
				Return ShzKanpuShiireKingaku
			Case GetType(ShzKanpuYushutsuData).Name
				Return ShzKanpuYushutsu
			Case GetType(Shz8perFhyo4KaniData).Name
				Return Shz8perFhyo4Kani
			Case GetType(Shz8perJigyoKazeiData).Name
				Return Shz8perJigyoKazei
			Case GetType(Shz8perNogyoKazeiData).Name
				Return Shz8perNogyoKazei
			Case GetType(Shz8perFudosanKazeiData).Name
				Return Shz8perFudosanKazei
			Case GetType(Shz8perKazeiUriageData).Name
				Return Shz8perKazeiUriage
			Case GetType(Shz8perKazeiShiireData).Name
				Return Shz8perKazeiShiire
			Case GetType(Shz6ShuFhyo5KaniData).Name
				Return Shz6ShuFhyo5Kani
			' The key has an underscore ("Shz6ShuFhyo5_2KaniData") even though the property is
			' Shz6ShuFhyo52Kani.
			Case GetType(Shz6ShuFhyo5_2KaniData).Name
				' This returns the property's current value, which is Nothing if a caller cleared
				' it. The caller cannot tell that apart from an unknown key.
				Return Shz6ShuFhyo52Kani
			Case GetType(Shz6ShuShinkokushoKaniData).Name
				Return Shz6ShuShinkokushoKani
			Case GetType(ShzV272Fhyo1IppanData).Name
				Return ShzV272Fhyo1Ippan
			Case GetType(ShzV272Fhyo2IppanData).Name
				Return ShzV272Fhyo2Ippan
			' The key is "ShzV272Fhyo2_2IppanData", while the property is ShzV272Fhyo22Ippan.
			Case GetType(ShzV272Fhyo2_2IppanData).Name
				Return ShzV272Fhyo22Ippan
			Case GetType(ShzV272ShinkokushoIppanData).Name
				Return ShzV272ShinkokushoIppan
			Case GetType(ShzV272TokuKazeiShiireData).Name
				Return ShzV272TokuKazeiShiire
			Case GetType(ShzV272JigyoKazeiData).Name
				Return ShzV272JigyoKazei
			Case GetType(ShzV272NogyoKazeiData).Name
				Return ShzV272NogyoKazei
			Case GetType(ShzV272FudosanKazeiData).Name
				Return ShzV272FudosanKazei
			Case GetType(ShzV272KazeiUriageData).Name
				Return ShzV272KazeiUriage
			Case GetType(ShzV272KazeiShiireData).Name
				Return ShzV272KazeiShiire
			' The T05x sets are looked up by full type names such as "Shz10PerT05x02xData". A key
			' without the Data suffix falls through to the Nothing at the end.
			Case GetType(Shz10PerT05x01xData).Name
				Return Shz10PerT05x01x
			Case GetType(Shz10PerT05x02xData).Name
				Return Shz10PerT05x02x
			Case GetType(Shz10PerT05x03xData).Name
				Return Shz10PerT05x03x
			Case GetType(Shz10PerFhyo1_1IppanData).Name
				Return Shz10PerFhyo1_1Ippan
			Case GetType(Shz10PerFhyo1_2IppanData).Name
				Return Shz10PerFhyo1_2Ippan
			Case GetType(Shz10PerFhyo2_1IppanData).Name
				Return Shz10PerFhyo2_1Ippan
			Case GetType(Shz10PerFhyo2_2IppanData).Name
				Return Shz10PerFhyo2_2Ippan
			Case GetType(Shz10PerShinkokushoIppanData).Name
				Return Shz10PerShinkokushoIppan
			Case GetType(Shz10PerKazeihyojunData).Name
				Return Shz10PerKazeihyojun
			Case GetType(Shz10PerFhyo4_1KaniData).Name
				Return Shz10PerFhyo4_1Kani
			Case GetType(Shz10PerFhyo4_2KaniData).Name
				Return Shz10PerFhyo4_2Kani
			Case GetType(Shz10PerFhyo5_1KaniData).Name
				Return Shz10PerFhyo5_1Kani
			Case GetType(Shz10PerFhyo5_2KaniData).Name
				Return Shz10PerFhyo5_2Kani
			Case GetType(Shz10PerShinkokushoKaniData).Name
				Return Shz10PerShinkokushoKani
			Case GetType(Shz10PerKazeiJigyoData).Name
				Return Shz10PerKazeiJigyo
			Case GetType(Shz10PerKazeiNogyoData).Name
				Return Shz10PerKazeiNogyo
			Case GetType(Shz10PerKazeiFudosanData).Name
				Return Shz10PerKazeiFudosan
			Case GetType(Shz10PerKazeiUriageData).Name
				Return Shz10PerKazeiUriage
			Case GetType(Shz10PerKazeiShiireData).Name
				Return Shz10PerKazeiShiire
			' GetAllDataSet skips a VR030 set that was cleared through its setter, but here the
			' cleared set comes back as Nothing.
			Case GetType(ShzVR030Fhyo1_3IppanData).Name
				Return ShzVR030Fhyo1_3Ippan
			Case GetType(ShzVR030Fhyo2_1IppanData).Name
				Return ShzVR030Fhyo2_1Ippan
			Case GetType(ShzVR030Fhyo2_2IppanData).Name
				Return ShzVR030Fhyo2_2Ippan
			Case GetType(ShzVR030Fhyo2_3IppanData).Name
				Return ShzVR030Fhyo2_3Ippan
			Case GetType(ShzVR030Fhyo4_3KaniData).Name
				Return ShzVR030Fhyo4_3Kani
			Case GetType(ShzVR030Fhyo5_3KaniData).Name
				Return ShzVR030Fhyo5_3Kani
		End Select

		' An unknown key, an empty string or Nothing reaches this line. Callers get Nothing
		' rather than an exception and must check for it.
		Return Nothing
	End Function

	''' <summary>
	''' すべてのデータセットを取得する
	''' </summary>
	''' <returns>すべてのデータセット</returns>
	Public Overrides Function GetAllDataSet() As DataSet
		' A new DataSet is built on each call. Its tables come from the held sets through
		' DataSet.Merge, so tables with the same name in different sets end up as one table.
		Dim allDataSet As New DataSet

		' These first sets are merged with no Nothing check. The method relies on the
		' constructor's instances still being held.
		allDataSet.Merge(ShzKomonsakiInfo)
		' Merging into the new DataSet adds any table it lacks. If a table of the same name
		' already exists and has a primary key, rows with a matching key take the values from the
		' set merged later. Without a key, rows are appended, so two sets each holding 3 rows in a
		' same-named table give 6 rows.
		allDataSet.Merge(ShzKomonsakiKeiriTantosha)
		allDataSet.Merge(ShzBase)
		allDataSet.Merge(ShzKanpuMeisaisho)
		allDataSet.Merge(ShzKanpuShisan)
		allDataSet.Merge(ShzKanpuShiireKingaku)
		allDataSet.Merge(ShzKanpuYushutsu)
		allDataSet.Merge(Shz8perFhyo4Kani)
		allDataSet.Merge(Shz8perJigyoKazei)
		allDataSet.Merge(Shz8perNogyoKazei)
		allDataSet.Merge(Shz8perFudosanKazei)
		allDataSet.Merge(Shz8perKazeiUriage)
		allDataSet.Merge(Shz8perKazeiShiire)
		allDataSet.Merge(Shz6ShuFhyo5Kani)
		allDataSet.Merge(Shz6ShuFhyo52Kani)
		allDataSet.Merge(Shz6ShuShinkokushoKani)
		' The V272 sets are merged after the 8% and 6Shu sets. Where a table name and a primary
		' key are shared, their values replace the rows merged above.
		allDataSet.Merge(ShzV272Fhyo1Ippan)
		allDataSet.Merge(ShzV272Fhyo2Ippan)
		allDataSet.Merge(ShzV272Fhyo22Ippan)
		allDataSet.Merge(ShzV272ShinkokushoIppan)
		allDataSet.Merge(ShzV272TokuKazeiShiire)
		allDataSet.Merge(ShzV272JigyoKazei)
		allDataSet.Merge(ShzV272NogyoKazei)
		allDataSet.Merge(ShzV272FudosanKazei)
		allDataSet.Merge(ShzV272KazeiUriage)
		allDataSet.Merge(ShzV272KazeiShiire)
		' From here on each set is merged only when it is not Nothing. A caller may clear any
		' 10% or VR030 set and still get the rest merged.
		If (Shz10PerT05x01x IsNot Nothing) Then
			' Skipping a Nothing set only leaves out that set's own tables. Tables of the same
			' name from other sets are still merged, so clearing one set does not empty a shared
			' table.
			allDataSet.Merge(Shz10PerT05x01x)
		End If
		If (Shz10PerT05x02x IsNot Nothing) Then
			allDataSet.Merge(Shz10PerT05x02x)
		End If
		If (Shz10PerT05x03x IsNot Nothing) Then
			allDataSet.Merge(Shz10PerT05x03x)
		End If
		If (Shz10PerFhyo1_1Ippan IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo1_1Ippan)
		End If
		If (Shz10PerFhyo1_2Ippan IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo1_2Ippan)
		End If
		If (Shz10PerFhyo2_1Ippan IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo2_1Ippan)
		End If
		If (Shz10PerFhyo2_2Ippan IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo2_2Ippan)
		End If
		If (Shz10PerShinkokushoIppan IsNot Nothing) Then
			allDataSet.Merge(Shz10PerShinkokushoIppan)
		End If
		If (Shz10PerKazeihyojun IsNot Nothing) Then
			allDataSet.Merge(Shz10PerKazeihyojun)
		End If
		If (Shz10PerFhyo4_1Kani IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo4_1Kani)
		End If
		If (Shz10PerFhyo4_2Kani IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo4_2Kani)
		End If
		If (Shz10PerFhyo5_1Kani IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo5_1Kani)
		End If
		If (Shz10PerFhyo5_2Kani IsNot Nothing) Then
			allDataSet.Merge(Shz10PerFhyo5_2Kani)
		End If
		If (Shz10PerShinkokushoKani IsNot Nothing) Then
			allDataSet.Merge(Shz10PerShinkokushoKani)
		End If
		If (Shz10PerKazeiJigyo IsNot Nothing) Then
			allDataSet.Merge(Shz10PerKazeiJigyo)
		End If
		If (Shz10PerKazeiNogyo IsNot Nothing) Then
			allDataSet.Merge(Shz10PerKazeiNogyo)
		End If
		If (Shz10PerKazeiFudosan IsNot Nothing) Then
			allDataSet.Merge(Shz10PerKazeiFudosan)
		End If
		If (Shz10PerKazeiUriage IsNot Nothing) Then
			allDataSet.Merge(Shz10PerKazeiUriage)
		End If
		If (Shz10PerKazeiShiire IsNot Nothing) Then
			allDataSet.Merge(Shz10PerKazeiShiire)
		End If
		' The VR030 sets are merged last, so their values win any primary-key match in a
		' same-named table from an earlier set.
		If (ShzVR030Fhyo1_3Ippan IsNot Nothing) Then
			allDataSet.Merge(ShzVR030Fhyo1_3Ippan)
		End If
		If (ShzVR030Fhyo2_1Ippan IsNot Nothing) Then
			allDataSet.Merge(ShzVR030Fhyo2_1Ippan)
		End If
		If (ShzVR030Fhyo2_2Ippan IsNot Nothing) Then
			allDataSet.Merge(ShzVR030Fhyo2_2Ippan)
		End If
		If (ShzVR030Fhyo2_3Ippan IsNot Nothing) Then
			allDataSet.Merge(ShzVR030Fhyo2_3Ippan)
		End If
		If (ShzVR030Fhyo4_3Kani IsNot Nothing) Then
			allDataSet.Merge(ShzVR030Fhyo4_3Kani)
		End If
		If (ShzVR030Fhyo5_3Kani IsNot Nothing) Then
			' If none of the held sets has any table, the result is an empty DataSet rather than
			' Nothing.
			allDataSet.Merge(ShzVR030Fhyo5_3Kani)
		End If

		' The caller owns the returned set and releases it; Dispose on this object does not
		' touch it.
		Return allDataSet
	End Function

	''' <summary>
	''' リソースを破棄する
	''' </summary>
	Public Overrides Sub Dispose()
		' Each held set is disposed in turn. The Nothing checks let a property that was
		' cleared through its setter pass without an exception.
		If (ShzKomonsakiInfo IsNot Nothing) Then
			' The fields are not reset after their sets are disposed. The properties, FindDataSet
			' and GetAllDataSet keep reaching the same, now disposed, instances afterwards.
			ShzKomonsakiInfo.Dispose()
		End If
		If (ShzKomonsakiKeiriTantosha IsNot Nothing) Then
			ShzKomonsakiKeiriTantosha.Dispose()
		End If
		If (ShzBase IsNot Nothing) Then
			' Dispose tests the unchecked first block for Nothing too, unlike GetAllDataSet.
			' Release therefore still works after a caller has cleared a set that GetAllDataSet
			' needs.
			ShzBase.Dispose()
		End If
		If (ShzKanpuMeisaisho IsNot Nothing) Then
			ShzKanpuMeisaisho.Dispose()
		End If
		If (ShzKanpuShisan IsNot Nothing) Then
			ShzKanpuShisan.Dispose()
		End If
		If (ShzKanpuShiireKingaku IsNot Nothing) Then
			ShzKanpuShiireKingaku.Dispose()
		End If
		If (ShzKanpuYushutsu IsNot Nothing) Then
			ShzKanpuYushutsu.Dispose()
		End If
		If (Shz8perFhyo4Kani IsNot Nothing) Then
			Shz8perFhyo4Kani.Dispose()
		End If
		If (Shz8perJigyoKazei IsNot Nothing) Then
			Shz8perJigyoKazei.Dispose()
		End If
		If (Shz8perNogyoKazei IsNot Nothing) Then
			Shz8perNogyoKazei.Dispose()
		End If
		If (Shz8perFudosanKazei IsNot Nothing) Then
			Shz8perFudosanKazei.Dispose()
		End If
		If (Shz8perKazeiUriage IsNot Nothing) Then
			Shz8perKazeiUriage.Dispose()
		End If
		If (Shz8perKazeiShiire IsNot Nothing) Then
			Shz8perKazeiShiire.Dispose()
		End If
		If (Shz6ShuFhyo5Kani IsNot Nothing) Then
			Shz6ShuFhyo5Kani.Dispose()
		End If
		' The instance disposed is whatever the property holds now. That may be one a caller
		' supplied through the setter rather than the one the constructor created.
		If (Shz6ShuFhyo52Kani IsNot Nothing) Then
			Shz6ShuFhyo52Kani.Dispose()
		End If
		If (Shz6ShuShinkokushoKani IsNot Nothing) Then
			Shz6ShuShinkokushoKani.Dispose()
		End If
		If (ShzV272Fhyo1Ippan IsNot Nothing) Then
			ShzV272Fhyo1Ippan.Dispose()
		End If
		If (ShzV272Fhyo2Ippan IsNot Nothing) Then
			ShzV272Fhyo2Ippan.Dispose()
		End If
		If (ShzV272Fhyo22Ippan IsNot Nothing) Then
			ShzV272Fhyo22Ippan.Dispose()
		End If
		If (ShzV272ShinkokushoIppan IsNot Nothing) Then
			ShzV272ShinkokushoIppan.Dispose()
		End If
		If (ShzV272TokuKazeiShiire IsNot Nothing) Then
			ShzV272TokuKazeiShiire.Dispose()
		End If
		If (ShzV272JigyoKazei IsNot Nothing) Then
			ShzV272JigyoKazei.Dispose()
		End If
		If (ShzV272NogyoKazei IsNot Nothing) Then
			ShzV272NogyoKazei.Dispose()
		End If
		If (ShzV272FudosanKazei IsNot Nothing) Then
			ShzV272FudosanKazei.Dispose()
		End If
		If (ShzV272KazeiUriage IsNot Nothing) Then
			ShzV272KazeiUriage.Dispose()
		End If
		If (ShzV272KazeiShiire IsNot Nothing) Then
			ShzV272KazeiShiire.Dispose()
		End If
		' The 10% and VR030 sets are released in the same order as they are merged in
		' GetAllDataSet. A set added there needs a matching entry here.
		If (Shz10PerT05x01x IsNot Nothing) Then
			' No call here is wrapped in an exception handler. If one set's Dispose throws, the
			' method stops and the sets after it stay undisposed.
			Shz10PerT05x01x.Dispose()
		End If
		If (Shz10PerT05x02x IsNot Nothing) Then
			Shz10PerT05x02x.Dispose()
		End If
		If (Shz10PerT05x03x IsNot Nothing) Then
			Shz10PerT05x03x.Dispose()
		End If
		If (Shz10PerFhyo1_1Ippan IsNot Nothing) Then
			Shz10PerFhyo1_1Ippan.Dispose()
		End If
		If (Shz10PerFhyo1_2Ippan IsNot Nothing) Then
			Shz10PerFhyo1_2Ippan.Dispose()
		End If
		If (Shz10PerFhyo2_1Ippan IsNot Nothing) Then
			Shz10PerFhyo2_1Ippan.Dispose()
		End If
		If (Shz10PerFhyo2_2Ippan IsNot Nothing) Then
			Shz10PerFhyo2_2Ippan.Dispose()
		End If
		If (Shz10PerShinkokushoIppan IsNot Nothing) Then
			Shz10PerShinkokushoIppan.Dispose()
		End If
		If (Shz10PerKazeihyojun IsNot Nothing) Then
			Shz10PerKazeihyojun.Dispose()
		End If
		If (Shz10PerFhyo4_1Kani IsNot Nothing) Then
			Shz10PerFhyo4_1Kani.Dispose()
		End If
		If (Shz10PerFhyo4_2Kani IsNot Nothing) Then
			Shz10PerFhyo4_2Kani.Dispose()
		End If
		If (Shz10PerFhyo5_1Kani IsNot Nothing) Then
			Shz10PerFhyo5_1Kani.Dispose()
		End If
		If (Shz10PerFhyo5_2Kani IsNot Nothing) Then
			Shz10PerFhyo5_2Kani.Dispose()
		End If
		If (Shz10PerShinkokushoKani IsNot Nothing) Then
			Shz10PerShinkokushoKani.Dispose()
		End If
		If (Shz10PerKazeiJigyo IsNot Nothing) Then
			Shz10PerKazeiJigyo.Dispose()
		End If
		If (Shz10PerKazeiNogyo IsNot Nothing) Then
			Shz10PerKazeiNogyo.Dispose()
		End If
		If (Shz10PerKazeiFudosan IsNot Nothing) Then
			Shz10PerKazeiFudosan.Dispose()
		End If
		If (Shz10PerKazeiUriage IsNot Nothing) Then
			Shz10PerKazeiUriage.Dispose()
		End If
		If (Shz10PerKazeiShiire IsNot Nothing) Then
			Shz10PerKazeiShiire.Dispose()
		End If
		' A DataSet returned earlier by GetAllDataSet is a separate object, so it keeps its tables
		' and rows after these VR030 sets are released.
		If (ShzVR030Fhyo1_3Ippan IsNot Nothing) Then
			ShzVR030Fhyo1_3Ippan.Dispose()
		End If
		If (ShzVR030Fhyo2_1Ippan IsNot Nothing) Then
			ShzVR030Fhyo2_1Ippan.Dispose()
		End If
		If (ShzVR030Fhyo2_2Ippan IsNot Nothing) Then
			ShzVR030Fhyo2_2Ippan.Dispose()
		End If
		If (ShzVR030Fhyo2_3Ippan IsNot Nothing) Then
			ShzVR030Fhyo2_3Ippan.Dispose()
		End If
		If (ShzVR030Fhyo4_3Kani IsNot Nothing) Then
			ShzVR030Fhyo4_3Kani.Dispose()
		End If
		If (ShzVR030Fhyo5_3Kani IsNot Nothing) Then
			ShzVR030Fhyo5_3Kani.Dispose()
		End If
	End Sub
End Class
