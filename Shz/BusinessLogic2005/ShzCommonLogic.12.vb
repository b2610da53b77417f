' Copies the user-entered fields of a consumption-tax return (submission, signature, tax office,
' tax address, phone, trade name, representative, the 有効/無効 check pairs, bank details and margin
' notes) from one return table's first row onto another return table's first row. Both tables live
' in the same DataSet. Each method overwrites the target row in place, stamps the last-update
' user, and returns the DataSet it was given. The third method reads T_Shz10PerShinkokushoIppan,
' which the first method writes. So on a shared DataSet, the first must run before the third for
' its values to reach T_ShzVR051ShinkokushoIppan.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Common.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.BusinessLogic2005.Shz

Partial Public Class ShzCommonLogic

#Region " Private Method "


#Region " 消費税申告書２（一般用） "
    ''' <summary>
    ''' Maps row 0 of T_ShzV272ShinkokushoIppan onto row 0 of T_Shz10PerShinkokushoIppan. Both
    ''' tables must be present in newDs and each must hold at least one row. A missing table makes
    ''' the row lookup fail on Nothing, and an empty table makes dtOld(0) throw. Any rows after the
    ''' first are ignored.
    ''' </summary>
    Private Function TransferShz10PerShinkokushoIppanConvert(ByVal userContext As UserContextData, ByVal newDs As DataSet) As DataSet

        Dim dt As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanDataTable
        Dim r As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
        ' The untyped DataTable from Tables() is narrowed to the typed table only because Option
        ' Strict is Off. If the table under this name is of another class, the assignment throws
        ' InvalidCastException at run time.
        Dim dtOld As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanDataTable = newDs.Tables("T_ShzV272ShinkokushoIppan")
        Dim rOld As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = dtOld(0)
        dt = newDs.Tables("T_Shz10PerShinkokushoIppan")
        r = dt(0)

        ' Only the fields assigned below change. Every other column of the target row keeps
        ' whatever value it already held.
        With r

            '送付
            .NShinkokushoSofuKbn = rOld.NShinkokushoSofuKbn
            '署名
            .NShokan = rOld.NShokan
            .NYohi = rOld.NYohi
            '税務署長
            .NZeimuShochoName = rOld.NZeimuShochoName
            .NZeimuShochoNameKbn = rOld.NZeimuShochoNameKbn
            '納税地
            .NNozeichiAddressInyoMotoKbn = rOld.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = rOld.NNozeichiAddress1
            .NNozeichiAddress2 = rOld.NNozeichiAddress2
            .NNozeichiAddressKbn = rOld.NNozeichiAddressKbn
            '納税地
            .NNozeichiTel = rOld.NNozeichiTel
            .NNozeichiTelKbn = rOld.NNozeichiTelKbn
            '屋号
            .NYagoFurigana = rOld.NYagoFurigana
            .NYagoFuriganaKbn = rOld.NYagoFuriganaKbn
            .NYago = rOld.NYago
            .NYagoKbn = rOld.NYagoKbn
            '代表者
            .NDaihyoshaFurigana = rOld.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = rOld.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = rOld.NDaihyoshaName
            .NDaihyoshaNameKbn = rOld.NDaihyoshaNameKbn
            '過少
            .NKappuKijunYuko = rOld.NKappuKijunYuko
            .NKappuKijunMuko = rOld.NKappuKijunMuko
            .NNobebaraiKijunYuko = rOld.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = rOld.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = rOld.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = rOld.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = rOld.NGenkinShugiYuko
            .NGenkinShugiMuko = rOld.NGenkinShugiMuko
            .NTokureiYuko = rOld.NTokureiYuko
            .NTokureiMuko = rOld.NTokureiMuko
            '控除税額計算
            .NKoujoZeigakuCalc = rOld.NKoujoZeigakuCalc
            '振込情報
            .NBankName = rOld.NBankName
            .NBankKbn = rOld.NBankKbn
            .NShitenName = rOld.NShitenName
            .NShitenKbn = rOld.NShitenKbn
            .NYokinName = rOld.NYokinName
            .NKozaBango = rOld.NKozaBango
            .NYubinkyokuName = rOld.NYubinkyokuName
            .NYokinNo1 = rOld.NYokinNo1
            .NYokinNo2 = rOld.NYokinNo2
            '要検討項目
            .NZeirishiho30Jo = False
            .NZeirishiho30JoKbn = False
            .NZeirishiho33Jo2 = False
            .NZeirishiho33Jo2Kbn = False
            ' The margin notes, unlike the 税理士法 flags just above, carry over from the source row.
            .NRangaiUpper1 = rOld.NRangaiUpper1
            .NRangaiUpper2 = rOld.NRangaiUpper2
            .NRangaiLower1 = rOld.NRangaiLower1
            .NRangaiLower2 = rOld.NRangaiLower2
            '新型コロナウィルス対策特例法
            .NCoronaKbn = False

            '最終更新ユーザー
            .LastUpdateUserID = userContext.User.UserID
        End With

        ' The same DataSet instance comes back with its target row edited in place. Setting values
        ' marks an unchanged row as Modified, so a later save will include it.
        Return newDs

    End Function
#End Region
#Region " 消費税申告書４（簡易課税用） "
    ''' <summary>
    ''' Maps row 0 of T_Shz6ShuShinkokushoKani onto row 0 of T_Shz10PerShinkokushoKani, with the
    ''' same preconditions as the general-form method. It differs in three ways: it also copies the
    ''' 特例の適用 pair, it does not touch NKoujoZeigakuCalc, and it clears two extra flags.
    ''' </summary>
    Private Function TransferShz10PerShinkokushoKaniConvert(ByVal userContext As UserContextData, ByVal newDs As DataSet) As DataSet

        Dim dt As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniDataTable
        Dim r As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        Dim dtOld As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniDataTable = newDs.Tables("T_Shz6ShuShinkokushoKani")
        Dim rOld As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow = dtOld(0)
        dt = newDs.Tables("T_Shz10PerShinkokushoKani")
        r = dt(0)

        With r

            '送付
            .NShinkokushoSofuKbn = rOld.NShinkokushoSofuKbn
            '署名
            .NShokan = rOld.NShokan
            .NYohi = rOld.NYohi
            '税務署長
            .NZeimuShochoName = rOld.NZeimuShochoName
            .NZeimuShochoNameKbn = rOld.NZeimuShochoNameKbn
            '納税地
            .NNozeichiAddressInyoMotoKbn = rOld.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = rOld.NNozeichiAddress1
            .NNozeichiAddress2 = rOld.NNozeichiAddress2
            .NNozeichiAddressKbn = rOld.NNozeichiAddressKbn
            '納税地
            .NNozeichiTel = rOld.NNozeichiTel
            .NNozeichiTelKbn = rOld.NNozeichiTelKbn
            '屋号
            .NYagoFurigana = rOld.NYagoFurigana
            .NYagoFuriganaKbn = rOld.NYagoFuriganaKbn
            .NYago = rOld.NYago
            .NYagoKbn = rOld.NYagoKbn
            '代表者
            .NDaihyoshaFurigana = rOld.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = rOld.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = rOld.NDaihyoshaName
            .NDaihyoshaNameKbn = rOld.NDaihyoshaNameKbn
            '過少
            .NKappuKijunYuko = rOld.NKappuKijunYuko
            .NKappuKijunMuko = rOld.NKappuKijunMuko
            .NNobebaraiKijunYuko = rOld.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = rOld.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = rOld.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = rOld.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = rOld.NGenkinShugiYuko
            .NGenkinShugiMuko = rOld.NGenkinShugiMuko
            '特例
            .NTokureiYuko = rOld.NTokureiYuko
            .NTokureiMuko = rOld.NTokureiMuko
            '特例の適用
            .NTokureitekiyoYuko = rOld.NTokureitekiyoYuko
            .NTokureitekiyoMuko = rOld.NTokureitekiyoMuko
            '振込情報
            .NBankName = rOld.NBankName
            .NBankKbn = rOld.NBankKbn
            .NShitenName = rOld.NShitenName
            ' ShitenNameKbn and, below, KozaBangoKbn are set to False instead of being taken from
            ' the source. Their values on the target row are therefore always cleared by this
            ' step.
            .ShitenNameKbn = False
            .NShitenKbn = rOld.NShitenKbn
            .NYokinName = rOld.NYokinName
            .NKozaBango = rOld.NKozaBango
            .KozaBangoKbn = False
            .NYubinkyokuName = rOld.NYubinkyokuName
            .NYokinNo1 = rOld.NYokinNo1
            .NYokinNo2 = rOld.NYokinNo2
            '要検討項目
            .NZeirishiho30Jo = False
            .NZeirishiho30JoKbn = False
            .NZeirishiho33Jo2 = False
            .NZeirishiho33Jo2Kbn = False
            .NRangaiUpper1 = rOld.NRangaiUpper1
            .NRangaiUpper2 = rOld.NRangaiUpper2
            .NRangaiLower1 = rOld.NRangaiLower1
            .NRangaiLower2 = rOld.NRangaiLower2
            '新型コロナウィルス対策特例法
            .NCoronaKbn = False

            '最終更新ユーザー
            .LastUpdateUserID = userContext.User.UserID
        End With

        Return newDs

    End Function
#End Region
#Region " 消費税申告書（一般用） "
    ''' <summary>
    ''' Maps row 0 of T_Shz10PerShinkokushoIppan onto row 0 of T_ShzVR051ShinkokushoIppan. Its
    ''' source is the table the first method fills, so it carries forward whatever that step left
    ''' there, including the cleared 税理士法 flags.
    ''' </summary>
    Private Function TransferShzVR051ShinkokushoIppanConvert(ByVal userContext As UserContextData, ByVal newDs As DataSet) As DataSet

        Dim dt As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanDataTable
        Dim r As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow
        Dim dtOld As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanDataTable = newDs.Tables("T_Shz10PerShinkokushoIppan")
        Dim rOld As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = dtOld(0)
        dt = newDs.Tables("T_ShzVR051ShinkokushoIppan")
        r = dt(0)

        With r

            '送付
            .NShinkokushoSofuKbn = rOld.NShinkokushoSofuKbn
            '署名
            .NShokan = rOld.NShokan
            .NYohi = rOld.NYohi
            '税務署長
            .NZeimuShochoName = rOld.NZeimuShochoName
            .NZeimuShochoNameKbn = rOld.NZeimuShochoNameKbn
            '納税地
            .NNozeichiAddressInyoMotoKbn = rOld.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = rOld.NNozeichiAddress1
            .NNozeichiAddress2 = rOld.NNozeichiAddress2
            .NNozeichiAddressKbn = rOld.NNozeichiAddressKbn
            '納税地
            .NNozeichiTel = rOld.NNozeichiTel
            .NNozeichiTelKbn = rOld.NNozeichiTelKbn
            '屋号
            .NYagoFurigana = rOld.NYagoFurigana
            .NYagoFuriganaKbn = rOld.NYagoFuriganaKbn
            .NYago = rOld.NYago
            .NYagoKbn = rOld.NYagoKbn
            '代表者
            .NDaihyoshaFurigana = rOld.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = rOld.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = rOld.NDaihyoshaName
            .NDaihyoshaNameKbn = rOld.NDaihyoshaNameKbn
            '過少
            .NKappuKijunYuko = rOld.NKappuKijunYuko
            .NKappuKijunMuko = rOld.NKappuKijunMuko
            .NNobebaraiKijunYuko = rOld.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = rOld.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = rOld.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = rOld.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = rOld.NGenkinShugiYuko
            .NGenkinShugiMuko = rOld.NGenkinShugiMuko
            '特例
            .NTokureiYuko = rOld.NTokureiYuko
            .NTokureiMuko = rOld.NTokureiMuko
            '控除税額計算（旧）
            .NKoujoZeigakuCalc = rOld.NKoujoZeigakuCalc
            '振込情報
            .NBankName = rOld.NBankName
            .NBankKbn = rOld.NBankKbn
            .NShitenName = rOld.NShitenName
            .NShitenKbn = rOld.NShitenKbn
            .NYokinName = rOld.NYokinName
            .NKozaBango = rOld.NKozaBango
            .NYubinkyokuName = rOld.NYubinkyokuName
            .NYokinNo1 = rOld.NYokinNo1
            .NYokinNo2 = rOld.NYokinNo2
            '要検討項目
            .NZeirishiho30Jo = rOld.NZeirishiho30Jo
            .NZeirishiho30JoKbn = rOld.NZeirishiho30JoKbn
            .NZeirishiho33Jo2 = rOld.NZeirishiho33Jo2
            .NZeirishiho33Jo2Kbn = rOld.NZeirishiho33Jo2Kbn
            .NRangaiUpper1 = rOld.NRangaiUpper1
            .NRangaiUpper2 = rOld.NRangaiUpper2
            .NRangaiLower1 = rOld.NRangaiLower1
            .NRangaiLower2 = rOld.NRangaiLower2
            '口座
            .NKozaDoiKbn = rOld.NKozaDoiKbn

            '最終更新ユーザー
            .LastUpdateUserID = userContext.User.UserID
        End With

        ' Returns the caller's DataSet with the target row updated in place. No rows are added or
        ' removed.
        Return newDs

    End Function
#End Region
#End Region

End Class
