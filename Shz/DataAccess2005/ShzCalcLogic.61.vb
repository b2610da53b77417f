' Fills in the derived amounts of the simplified-method return form stored in the first row of
' T_ShzVR051ShinkokushoKani. The caller loads the DataSet with the related schedule tables.
' ShzVR051ShinkokushoKani reads that row together with the first rows of T_Shz10PerKazeihyojun,
' T_ShzBase, T_ShzVR051Fhyo6x and M_CmmKomonsakiInfo, plus a schedule-4 table and, on some paths,
' a schedule-5 table, both chosen through FuhyoYoshikiKbn. Results are written back into the form
' row and into T_Shz10PerKazeihyojun. Most amounts follow one rule: when the companion ...Kbn flag
' is False the value is derived, otherwise the value already in the row is kept or only rounded.
' The steps must run in this order, because later amounts such as KaniKingaku7, 9, 11, 14, 25 and
' 26 read values written by earlier steps, and DatasetLimitCheck and LimitCheck bound the results
' last.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCalcLogic

#Region "計算処理"
#Region "【元号5年】税務申告書"

    ''' <summary>
    ''' [T_ShzVR051ShinkokushoKani]簡易計算
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="ds">計算前のデータセット</param>
    Public Function ShzVR051ShinkokushoKani(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Only the form table is tested for presence up front; without it the DataSet goes back
        ' untouched. Other tables read below through Rows(0), apart from T_ShzVR060KazeiUriage,
        ' are not checked. They must exist with at least one row once their branch is reached, or
        ' the lookup throws.
        If Not ds.Tables.Contains("T_ShzVR051ShinkokushoKani") Then
            Return ds
        End If

        ' Only one of Fhyo4_1Row and Fhyo4_3Row is assigned, depending on FuhyoYoshikiKbn, so
        ' every later read of either one sits behind a test of Fhyo4_3IsExists.
        Dim BaseRow As DataRow
        Dim Fhyo4_1Row As DataRow
        Dim Fhyo4_3Row As DataRow
        Dim Fhyo6Row As DataRow
        Dim Shz10PerKazeihyojunRow As DataRow

        ' Only the first row of the form table is calculated, and all form amounts below are
        ' written into this row.
        Dim KihoRow As DataRow = ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)

        '■申告書種別が未設定の場合、"1":「確定」を設定
        If ShzNullReplace.NInt(KihoRow("ShinkokushoKbn")) < 1 OrElse ShzNullReplace.NInt(KihoRow("ShinkokushoKbn")) > 4 Then
            ' A code outside 1 to 4, such as 0 or 5, is reset to "1", so the later string
            ' comparisons against "1" to "4" see a code in that range.
            KihoRow("ShinkokushoKbn") = "1" '1:「確定」
        End If
        '申告書種別が「2」または「4」以外の場合は、前期実績中間申告期間をクリア
        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) <> "2" AndAlso ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) <> "4" Then
            ' Codes other than "2" and "4" keep no interim reporting period, so both bounds are
            ' cleared to DBNull.
            KihoRow("FromChukanShinkokuKikan") = DBNull.Value
            KihoRow("ToChukanShinkokuKikan") = DBNull.Value
        End If

        '■課税期間の西暦(課税)が設定されていない場合、報告事業年度の西暦(課税)を設定する
        If IsDBNull(KihoRow("FromKazeiKikan")) = True Then
            ' Each end of the taxable period is filled separately from the business-year bounds in
            ' userContext.Komonsaki, and only when that end is DBNull; a stored value is kept.
            KihoRow("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
        End If

        '課税期間の西暦(課税)が設定されていない場合、報告事業年度の西暦(課税)を設定する
        If IsDBNull(KihoRow("ToKazeiKikan")) = True Then
            KihoRow("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
        End If

        ' This row supplies sources for KaniKingaku1, 2 and 5 and is written to again in the final
        ' NiwaritokureiKbn section.
        Shz10PerKazeihyojunRow = ds.Tables("T_Shz10PerKazeihyojun").Rows(0)

        '1.「中間納付額控除額計算表」別表第3-5号様式の表面「10.同上に係る消費税額」
        If ShzNullReplace.NBool(KihoRow("KaniKingaku1Kbn")) = False Then
            ' Both branches truncate to thousands, so KaniKingaku1 leaves this step as a multiple
            ' of 1,000 whether derived from Kingaku1 or entered; for example 1,234,567 becomes
            ' 1,234,000.
            KihoRow("KaniKingaku1") = Math.RoundDown(ShzNullReplace.NDec(Shz10PerKazeihyojunRow("Kingaku1")), -3)
        Else
            KihoRow("KaniKingaku1") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku1")), -3)
        End If

        '2.「中間納付額控除額計算表」別表第3-5号様式の表面「11.[7.のうち課されたもの]の額」
        If ShzNullReplace.NBool(KihoRow("KaniKingaku2Kbn")) = False Then
            ' Unlike KaniKingaku1, a derived KaniKingaku2 is copied from Kingaku11 without
            ' rounding, and an entered value is not touched.
            KihoRow("KaniKingaku2") = ShzNullReplace.NDec(Shz10PerKazeihyojunRow("Kingaku11"))
        End If

        ' BaseRow holds FuhyoYoshikiKbn and NiwaritokureiKbn, which steer most of the branches
        ' below.
        BaseRow = ds.Tables("T_ShzBase").Rows(0)
        Dim Fhyo4_3IsExists As Boolean = False
        ' Equals compares against the string "0", so the schedule 4-(3) table is used only when
        ' the column holds that string; any other content selects T_Shz10PerFhyo4_1Kani. The flag
        ' set here also picks the schedule-5 table later.
        If BaseRow("FuhyoYoshikiKbn").Equals("0") Then
            Fhyo4_3Row = ds.Tables("T_ShzVR030Fhyo4_3Kani").Rows(0)
            Fhyo4_3IsExists = True
        Else
            Fhyo4_1Row = ds.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)
        End If

        ' T_ShzVR051Fhyo6x is read even when NiwaritokureiKbn is off and its amounts go unused, so
        ' the table must be present in both cases.
        Fhyo6Row = ds.Tables("T_ShzVR051Fhyo6x").Rows(0)
        '------------------------------------------------------------
        '3.既確定消費税額
        '------------------------------------------------------------
        If ShzNullReplace.NBool(KihoRow("KaniKingaku3Kbn")) = False Then
            ' With NiwaritokureiKbn on, KaniKingaku3 comes from schedule 6; otherwise it comes
            ' from schedule 4-(3) or 4-(1) according to Fhyo4_3IsExists. No rounding is applied.
            If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
                '2割特例の適用を受けたもの
                '前期確定消費税額（申告書案）.課するべき消費税額　⇒　「仮決算による中間納付額の計算書」10.[①課税標準額に対する消費税額]
                '前期確定消費税額（申告書案）.明細_[32][中間納付額控除]　⇒　「仮決算による中間納付額の計算書」11.[②控除対象仕入税額等の計算を行う場合の消費税額]
                '上表1.「中間納付額控除額計算表」別表第3-5号様式の表面「10.同上に係る消費税額」　－　上表2.「中間納付額控除額計算表」別表第3-5号様式の表面「11.[7.のうち課されたもの]の額」
                '「仮決算による中間納付額の計算書」12.[③控除不足還付税額]
                KihoRow("KaniKingaku3") = ShzNullReplace.NDec(Fhyo6Row("Fhyo6Kingaku4C")) '確定第六(六)⑮欄
            Else
                If Fhyo4_3IsExists = True Then
                    '２割特例の適用を受けていない場合
                    KihoRow("KaniKingaku3") = ShzNullReplace.NDec(Fhyo4_3Row("Fhyo4_3Kingaku3C")) '確定第四(三)⑫欄
                Else
                    ' Schedule 4-(3) columns end in C and schedule 4-(1) columns end in F; the
                    ' same pairing repeats in the sections that follow.
                    KihoRow("KaniKingaku3") = ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku3F")) '確定第四(一)⑥欄
                End If
            End If
        End If
        ' KaniKingaku4 uses the same three-way source choice as KaniKingaku3, reading
        ' Fhyo6Kingaku7C, Fhyo4_3Kingaku4C or Fhyo4_1Kingaku4F.
        If ShzNullReplace.NBool(KihoRow("KaniKingaku4Kbn")) = False Then
            If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
                '2割特例の適用を受けたもの
                '前期確定消費税額（申告書案）.納付税額　⇒　「仮決算による中間納付額の計算書」14.[⑤納付税額]
                KihoRow("KaniKingaku4") = ShzNullReplace.NDec(Fhyo6Row("Fhyo6Kingaku7C")) '確定第六(六)⑱欄

            Else
                '２割特例の適用を受けない場合
                If Fhyo4_3IsExists = True Then
                    KihoRow("KaniKingaku4") = ShzNullReplace.NDec(Fhyo4_3Row("Fhyo4_3Kingaku4C")) '確定第四(三)⑬欄
                Else
                    KihoRow("KaniKingaku4") = ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku4F")) '確定第四(一)⑦欄
                End If
            End If
        End If

        '------------------------------------------------------------
        '4.中間納付額
        '------------------------------------------------------------
        If ShzNullReplace.NBool(KihoRow("KaniKingaku5Kbn")) = False Then
            ' KaniKingaku5 is copied from Kingaku17 without rounding. It is one of the three parts
            ' summed into KaniKingaku7.
            KihoRow("KaniKingaku5") = ShzNullReplace.NDec(Shz10PerKazeihyojunRow("Kingaku17"))
        End If

        '------------------------------------------------------------
        '5.既に納付の確定した税額
        '------------------------------------------------------------
        If ShzNullReplace.NBool(KihoRow("KaniKingaku6Kbn")) = False Then
            ' Same source choice again, reading Fhyo6Kingaku8C, Fhyo4_3Kingaku6C or
            ' Fhyo4_1Kingaku6F.
            If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
                '2割特例の適用を受けたもの
                '前期確定消費税額（申告書案）.既確定額　⇒　「仮決算による中間納付額の計算書」17.[⑧既確定額]
                KihoRow("KaniKingaku6") = ShzNullReplace.NDec(Fhyo6Row("Fhyo6Kingaku8C")) '確定第六(六)⑳欄
            Else
                '２割特例の適用を受けない場合
                If Fhyo4_3IsExists = True Then
                    KihoRow("KaniKingaku6") = ShzNullReplace.NDec(Fhyo4_3Row("Fhyo4_3Kingaku6C")) '確定第四(三)⑮欄
                Else
                    KihoRow("KaniKingaku6") = ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku6F")) '確定第四(一)⑨欄
                End If
            End If
        End If

        '------------------------------------------------------------
        '6.控除税額
        '------------------------------------------------------------
        KihoRow("KaniKingaku7") = ShzNullReplace.NDec(KihoRow("KaniKingaku4")) + ShzNullReplace.NDec(KihoRow("KaniKingaku5")) + ShzNullReplace.NDec(KihoRow("KaniKingaku6"))

        '------------------------------------------------------------
        '7.控除不足還付税額⇒「2.-3.-(4.+5.+6.)」
        '------------------------------------------------------------
        If ShzNullReplace.NDec(KihoRow("KaniKingaku2")) + ShzNullReplace.NDec(KihoRow("KaniKingaku3")) - ShzNullReplace.NDec(KihoRow("KaniKingaku7")) < 0 Then
            ' KaniKingaku7 has no flag and is recomputed on every call as 4 + 5 + 6, so it
            ' reflects entered values of those three. When 2 + 3 falls short of 7, the shortfall
            ' goes unrounded to KaniKingaku8; for example 2 = 100,000, 3 = 0 and 7 = 150,000 give
            ' 8 = 50,000 and 9 = 0.
            KihoRow("KaniKingaku8") = ShzNullReplace.NDec(KihoRow("KaniKingaku7")) - ShzNullReplace.NDec(KihoRow("KaniKingaku2")) - ShzNullReplace.NDec(KihoRow("KaniKingaku3"))
            KihoRow("KaniKingaku9") = 0D
        Else
            KihoRow("KaniKingaku8") = 0D
            ' Otherwise the surplus goes to KaniKingaku9, truncated to hundreds, with 8 set to
            ' zero, so at most one of the pair is non-zero. For example 500,000 + 20,050 - 300,000
            ' = 220,050, which is stored as 220,000.
            KihoRow("KaniKingaku9") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku2")) + ShzNullReplace.NDec(KihoRow("KaniKingaku3")) - ShzNullReplace.NDec(KihoRow("KaniKingaku7")), -2)
        End If

        '------------------------------------------------------------
        '8.差引税額（控除不足還付税額）
        '------------------------------------------------------------
        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
            '　８．　差引税額　（「９．控除不足還付税額」(マイナス符号を除く。)）は、申告書種別が「中間申告」の場合には、であるため入力不可とします。
            KihoRow("KaniKingaku10") = 0D
        Else
            ' KaniKingaku10 is never derived here. For "2" and "4" it is forced to zero, and for
            ' other codes the entered amount is truncated to hundreds.
            KihoRow("KaniKingaku10") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku10")), -2)
        End If

        If ShzNullReplace.NDec(KihoRow("KaniKingaku9")) - ShzNullReplace.NDec(KihoRow("KaniKingaku10")) >= 0 Then
            ' KaniKingaku9 is set against 10. A non-negative difference goes to 11 and a negative
            ' one, sign removed, goes to 12, each truncated to hundreds, so one of them is zero;
            ' for example 9 = 220,000 and 10 = 50,000 give 11 = 170,000 and 12 = 0.
            KihoRow("KaniKingaku11") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku9")) - ShzNullReplace.NDec(KihoRow("KaniKingaku10")), -2)
            '11.還付額
            KihoRow("KaniKingaku12") = 0D
        Else
            '9.控除不足還付税額
            KihoRow("KaniKingaku11") = 0D
            '10.差引税額
            KihoRow("KaniKingaku12") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku10")) - ShzNullReplace.NDec(KihoRow("KaniKingaku9")), -2)
        End If

        ' This override runs after the split, so for "2" and "4" a zero KaniKingaku12 replaces
        ' whatever the subtraction produced.
        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
            '　８．　差引税額　（「９．控除不足還付税額」(マイナス符号を除く。)）は、「中間申告」であるため入力不可とします。
            KihoRow("KaniKingaku12") = 0D
        End If
        '------------------------------------------------------------
        '9.地方消費税の控除不足還付税額又は納付超過額の計算
        '------------------------------------------------------------
        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "1" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" Then
            '申告書種別が「確定」又は「中間」の場合
            '控除不足還付額のうちその申告に係る地方消費税の還付税額
            KihoRow("KaniKingaku13") = 0D
            ' Codes "1" and "2" zero both 13 and 14. The Else branch derives 14 but leaves 13 as
            ' already stored.
            KihoRow("KaniKingaku14") = 0D
        Else
            '------------------------------------------------------------
            '１３．納付すべき税額⇒「８．ー１３．還付額－１４．中間納付譲渡割額」
            '------------------------------------------------------------
            KihoRow("KaniKingaku14") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku8")) * (-1) + ShzNullReplace.NDec(KihoRow("KaniKingaku11")) + ShzNullReplace.NDec(KihoRow("KaniKingaku12")) - ShzNullReplace.NDec(KihoRow("KaniKingaku13")), -2)
            '（申告書種別が「4:確定(中間納付希望)」のとき）計算結果がマイナスとなる場合は「0」を表示する
            If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
                ' KaniKingaku14 = RoundDown(-8 + 11 + 12 - 13, -2); for example 8 = 0, 11 =
                ' 170,000, 12 = 0 and 13 = 20,000 give 150,000. Only code "4" raises a negative
                ' result to zero, while code "3" keeps it.
                If ShzNullReplace.NDec(KihoRow("KaniKingaku14")) < 0 Then
                    KihoRow("KaniKingaku14") = 0D
                End If
            End If
        End If

        ' HojinKojinKbn and JigyobunruiKbn on this row steer the KaniKingaku15 and KazeiUriage
        ' sections below.
        Dim KomonsakiInfoRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        '------------------------------------------------------------
        '10.還付額がある事業者のみ
        '------------------------------------------------------------
        If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
            '２割特例の適用を受けたもの
            '公益法人等については適用なし
            KihoRow("KaniKingaku15Kbn") = False
            ' Clearing the flag together with the amount discards any earlier manual entry of
            ' KaniKingaku15 while NiwaritokureiKbn is on.
            KihoRow("KaniKingaku15") = 0D

        Else
            '２割特例の適用を受けないもの
            If ShzNullReplace.NBool(KomonsakiInfoRow("HojinKojinKbn")) Then
                '法人
                If ds.Tables.Contains("T_ShzVR060KazeiUriage") Then
                    ' T_ShzVR060KazeiUriage is optional. When it is missing or HojinKojinKbn is
                    ' off, KaniKingaku15 keeps whatever value it already had.
                    Dim ShzVR060KazeiUriageRow As DataRow = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)
                    If ShzNullReplace.NBool(KihoRow("KaniKingaku15Kbn")) = False Then
                        ' The derived amount is KazeiUriageKingaku11 + KazeiUriageKingaku12,
                        ' unrounded.
                        KihoRow("KaniKingaku15") = ShzNullReplace.NDec(ShzVR060KazeiUriageRow("KazeiUriageKingaku11")) + ShzNullReplace.NDec(ShzVR060KazeiUriageRow("KazeiUriageKingaku12"))
                    End If
                End If
            End If
        End If
        '------------------------------------------------------------
        '16.中間納付譲渡割額
        '------------------------------------------------------------
        If ShzNullReplace.NBool(KihoRow("KaniKingaku17Kbn")) = False Then
            ' Both 17 and 18 are derived only when neither flag is set. If 18 was entered and 17
            ' was not, 17 becomes zero. If 17 was entered, 18 is zeroed unless it was entered too.
            If ShzNullReplace.NBool(KihoRow("KaniKingaku18Kbn")) = False Then

                If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
                    '2割特例の適用を受けたもの
                    '前期確定消費税額（申告書案）.中間納付額譲渡割額⇒「仮決算による中間納付額の計算書」19.[⑩中間納付譲渡割額]
                    KihoRow("KaniKingaku17") = ShzNullReplace.NDec(KihoRow("KaniKingaku8")) '前期確定申告書案の控除不足還付額
                    ' Under NiwaritokureiKbn the source is this form's own KaniKingaku8 and 9 from
                    ' above, so this step depends on running after them.
                    KihoRow("KaniKingaku18") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku9")), -2) '前期確定申告書案の納付額
                Else
                    If Fhyo4_3IsExists = True Then
                        KihoRow("KaniKingaku17") = ShzNullReplace.NDec(Fhyo4_3Row("Fhyo4_3Kingaku10C")) '確定第四号様式(三)⑯欄
                        ' Both amounts come straight from schedule 4-(3), and only the
                        ' payment-side amount is truncated to hundreds.
                        KihoRow("KaniKingaku18") = Math.RoundDown(ShzNullReplace.NDec(Fhyo4_3Row("Fhyo4_3Kingaku11C")), -2) '確定第四号様式(三)⑰欄　100円未満切捨て
                    Else
                        ' Schedule 4-(1) holds one signed column. A negative value goes, sign
                        ' removed, to 17, and a zero or positive value goes to 18. For example
                        ' -12,345 gives 17 = 12,345 and 18 = 0, while 45,678 gives 17 = 0 and 18 =
                        ' 45,600.
                        If ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku13F")) < 0 Then
                            KihoRow("KaniKingaku17") = ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku13F")) * -1 '確定第四号様式(一)⑪欄 マイナスの場合は－を外す
                            KihoRow("KaniKingaku18") = 0D '確定第四号様式(一)⑫欄
                        Else
                            KihoRow("KaniKingaku17") = 0D '確定第四号様式(一)⑪欄
                            KihoRow("KaniKingaku18") = Math.RoundDown(ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku13F")), -2) '確定第四号様式(一)⑫欄　100円未満切捨て
                        End If
                    End If
                End If
            Else
                KihoRow("KaniKingaku17") = 0D '譲渡割額
                ' An entered KaniKingaku18 is kept but truncated to hundreds, for example 45,678
                ' to 45,600.
                KihoRow("KaniKingaku18") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku18")), -2) '納付額
            End If
        Else
            '納付額(譲渡割額を入力した場合、納付額は入力不可とする)
            If ShzNullReplace.NBool(KihoRow("KaniKingaku18Kbn")) = False Then
                KihoRow("KaniKingaku18") = 0D
            Else
                KihoRow("KaniKingaku18") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku18")), -2) '納付額
            End If
        End If

        '------------------------------------------------------------
        '17.既に納付の確定した譲渡割額
        '------------------------------------------------------------
        If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
            '２割特例の適用を受けたもの
            '前期確定消費税額（申告書案）.既確定額　⇒　「仮決算による中間納付額の計算書」22.[⑪既確定額]
            KihoRow("KaniKingaku19") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku17")) * 22 / 78, 0) '前期確定申告書案の控除不足還付額*22/78
            ' Both amounts are 22/78 of 17 and 18. For example 18 = 78,000 gives 20 = 22,000, and
            ' 17 = 10,000 gives about 2,820.5, which is stored as 2,820 because that line
            ' truncates to whole units.
            KihoRow("KaniKingaku20") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku18")) * 22 / 78, -2) '前期確定申告書案の納付額*22/78

        Else
            '２割特例の適用を受けないもの
            If Fhyo4_3IsExists = True Then
                ' Schedule 4-(3) values are copied as stored, without the rounding used on the
                ' schedule 4-(1) path.
                KihoRow("KaniKingaku19") = ShzNullReplace.NDec(Fhyo4_3Row("Fhyo4_3Kingaku12C")) '確定第四号様式(三)⑱欄
                KihoRow("KaniKingaku20") = ShzNullReplace.NDec(Fhyo4_3Row("Fhyo4_3Kingaku13C")) '確定第四号様式(三)⑪欄
            Else
                ' As with 17 and 18, one signed schedule 4-(1) column is split by sign.
                ' KaniKingaku19 gets the magnitude of a negative value truncated to whole units,
                ' and 20 gets a non-negative value truncated to hundreds.
                If ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku16F")) < 0 Then
                    KihoRow("KaniKingaku19") = Math.RoundDown(ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku16F")) * (-1), 0) '確定第四号様式(一)⑭欄　マイナスにて保持している場合マイナス符号を外す
                    KihoRow("KaniKingaku20") = 0D '確定第四号様式(一)⑮欄
                Else
                    KihoRow("KaniKingaku19") = 0D
                    KihoRow("KaniKingaku20") = Math.RoundDown(ShzNullReplace.NDec(Fhyo4_1Row("Fhyo4_1Kingaku16F")), -2) '確定第四号様式(一)⑮欄　100円未満切捨て
                End If
            End If
        End If


        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
            ' Codes "2" and "4" clear KaniKingaku19 whichever branch set it; KaniKingaku20 keeps
            ' its computed value.
            KihoRow("KaniKingaku19") = 0D
        End If

        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
            ' KaniKingaku21 is never derived. It is zeroed for "2" and "4", and otherwise the
            ' entered amount is truncated to hundreds.
            KihoRow("KaniKingaku21") = 0D
        Else
            KihoRow("KaniKingaku21") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku21")), -2)
        End If

        '------------------------------------------------------------
        '20.差し引く金額
        '------------------------------------------------------------
        If ShzNullReplace.NDec(KihoRow("KaniKingaku20")) - ShzNullReplace.NDec(KihoRow("KaniKingaku21")) >= 0 Then
            ' KaniKingaku20 and 21 are netted the same way as 9 and 10. A non-negative difference
            ' goes to 22 and a negative one, sign removed, to 23, each truncated to hundreds; for
            ' example 20 = 47,900 and 21 = 0 give 22 = 47,900 and 23 = 0.
            KihoRow("KaniKingaku22") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku20")) - ShzNullReplace.NDec(KihoRow("KaniKingaku21")), -2)
            KihoRow("KaniKingaku23") = 0D
        Else
            KihoRow("KaniKingaku22") = 0D
            KihoRow("KaniKingaku23") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku21")) - ShzNullReplace.NDec(KihoRow("KaniKingaku20")), -2)
        End If
        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
            ' For "2" and "4", KaniKingaku23 is zeroed after the split, which also keeps it out of
            ' the KaniKingaku25 sum that follows.
            KihoRow("KaniKingaku23") = 0D
        End If
        '------------------------------------------------------------
        '19.還付額又は納付額（還付額がある事業者のみ）
        '------------------------------------------------------------
        KihoRow("KaniKingaku25") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KaniKingaku19")) * (-1) + ShzNullReplace.NDec(KihoRow("KaniKingaku22")) + ShzNullReplace.NDec(KihoRow("KaniKingaku23")) - ShzNullReplace.NDec(KihoRow("KaniKingaku24")), -2)
        ' KaniKingaku25 = RoundDown(-19 + 22 + 23 - 24, -2) is computed for every code before this
        ' test; for example 19 = 0, 22 = 47,900, 23 = 0 and 24 = 10,000 give 37,900. Codes "1" and
        ' "2" then discard it and clear 24, code "4" raises a negative result to zero, and code
        ' "3" keeps it.
        If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "1" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" Then
            '中間申告
            KihoRow("KaniKingaku24") = 0D
            KihoRow("KaniKingaku25") = 0D
        ElseIf ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
            If ShzNullReplace.NDec(KihoRow("KaniKingaku25")) < 0 Then
                '5．還付税額
                KihoRow("KaniKingaku25") = 0D
            End If
        End If

        '------------------------------------------------------------
        '21.[還付額]
        '------------------------------------------------------------
        If ShzNullReplace.NBool(KihoRow("KaniKingaku26Kbn")) = False Then
            ' For codes "1" and "2", KaniKingaku26 = (11 + 22) - (8 + 12 + 19 + 23), unrounded;
            ' for example 11 = 170,000 and 22 = 47,900, with the rest zero, give 217,900.
            If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "1" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" Then
                KihoRow("KaniKingaku26") = (ShzNullReplace.NDec(KihoRow("KaniKingaku11")) + ShzNullReplace.NDec(KihoRow("KaniKingaku22"))) - (ShzNullReplace.NDec(KihoRow("KaniKingaku8")) + ShzNullReplace.NDec(KihoRow("KaniKingaku12")) + ShzNullReplace.NDec(KihoRow("KaniKingaku19")) + ShzNullReplace.NDec(KihoRow("KaniKingaku23")))
            End If
            If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "3" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
                ' For codes "3" and "4" it is the sum of the already rounded 14 and 25; for
                ' example 150,000 + 37,900 = 187,900.
                KihoRow("KaniKingaku26") = ShzNullReplace.NDec(KihoRow("KaniKingaku14")) + ShzNullReplace.NDec(KihoRow("KaniKingaku25"))
            End If
            If ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(KihoRow("ShinkokushoKbn")) = "4" Then
                ' Codes "2" and "4" raise a negative KaniKingaku26 to zero, while "1" and "3" keep
                ' it. A True KaniKingaku26Kbn skips all three steps and keeps the entered value.
                If ShzNullReplace.NDec(KihoRow("KaniKingaku26")) < 0 Then
                    KihoRow("KaniKingaku26") = 0D
                End If
            End If
        End If
        '------------------------------------------------------------
        '12.控除対象還付額
        '------------------------------------------------------------
        If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
            '２割特例の適用を受けたもの
            KihoRow("KazeiUriage1KingakuKbn") = False
            ' With NiwaritokureiKbn on, all six amounts and all six rates are zeroed and their
            ' twelve flags reset, which discards manual entries.
            KihoRow("KazeiUriage1Kingaku") = 0D

            KihoRow("KazeiUriage2KingakuKbn") = False
            KihoRow("KazeiUriage2Kingaku") = 0D

            KihoRow("KazeiUriage3KingakuKbn") = False
            KihoRow("KazeiUriage3Kingaku") = 0D

            KihoRow("KazeiUriage4KingakuKbn") = False
            KihoRow("KazeiUriage4Kingaku") = 0D

            KihoRow("KazeiUriage5KingakuKbn") = False
            KihoRow("KazeiUriage5Kingaku") = 0D

            KihoRow("KazeiUriage6KingakuKbn") = False
            KihoRow("KazeiUriage6Kingaku") = 0D

            KihoRow("KazeiUriage1RateKbn") = False
            KihoRow("KazeiUriage1Rate") = 0D

            KihoRow("KazeiUriage2RateKbn") = False
            KihoRow("KazeiUriage2Rate") = 0D

            KihoRow("KazeiUriage3RateKbn") = False
            KihoRow("KazeiUriage3Rate") = 0D

            KihoRow("KazeiUriage4RateKbn") = False
            KihoRow("KazeiUriage4Rate") = 0D

            KihoRow("KazeiUriage5RateKbn") = False
            KihoRow("KazeiUriage5Rate") = 0D

            KihoRow("KazeiUriage6RateKbn") = False
            KihoRow("KazeiUriage6Rate") = 0D

        Else

            '２割特例の適用を受けないもの
            If ShzNullReplace.NBool(KomonsakiInfoRow("JigyobunruiKbn")) Then
                '課税売上げのあった場合
                If Fhyo4_3IsExists = True Then
                    ' The schedule-5 table follows the schedule-4 choice: T_ShzVR030Fhyo5_3Kani
                    ' when Fhyo4_3IsExists, otherwise T_Shz10PerFhyo5_1Kani. It is read only on
                    ' this JigyobunruiKbn path, so it must be present here.
                    Dim Fhyo5_3Row As DataRow = ds.Tables("T_ShzVR030Fhyo5_3Kani").Rows(0)

                    '1)税率別還付額・イ　税率が１０％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage1KingakuKbn")) = False Then
                        ' Amounts are stored in thousands. The schedule value is divided by 1,000
                        ' and rounded to a whole number, so 1,234,567 becomes 1,235 and 1,234,499
                        ' becomes 1,234.
                        KihoRow("KazeiUriage1Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku7C")) / 1000, 0) '確定第五(３)⑦欄　千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　税率が８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage2KingakuKbn")) = False Then
                        KihoRow("KazeiUriage2Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku8C")) / 1000, 0) '確定第五(３)⑧欄　千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　税率が６．２４％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage3KingakuKbn")) = False Then
                        KihoRow("KazeiUriage3Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku9C")) / 1000, 0) '確定第五(３)⑨欄　千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　税率が７．８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage4KingakuKbn")) = False Then
                        KihoRow("KazeiUriage4Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku10C")) / 1000, 0) '確定第五(３)⑩欄　千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　経過措置の適用を受ける取引税率が６．３％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage5KingakuKbn")) = False Then
                        KihoRow("KazeiUriage5Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku11C")) / 1000, 0) '確定第五(３)⑪欄　千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　経過措置の適用を受ける取引税率が７．５％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage6KingakuKbn")) = False Then
                        KihoRow("KazeiUriage6Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku12C")) / 1000, 0) '確定第五(３)⑫欄　千円未満四捨五入
                    End If

                    '2)適用税率又は適用取引税率・税率が１０％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage1RateKbn")) = False Then
                        ' Rates are copied from the matching Wariai column unchanged. Amounts and
                        ' rates have separate flags, so one can be entered while the other is
                        ' derived.
                        KihoRow("KazeiUriage1Rate") = ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku7CWariai"))  '確定第五(３)⑦欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・税率が８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage2RateKbn")) = False Then
                        KihoRow("KazeiUriage2Rate") = ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku8CWariai"))  '確定第五(３)⑧欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・税率が６．２４％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage3RateKbn")) = False Then
                        KihoRow("KazeiUriage3Rate") = ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku9CWariai"))  '確定第五(３)⑨欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・税率が７．８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage4RateKbn")) = False Then
                        KihoRow("KazeiUriage4Rate") = ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku10CWariai"))  '確定第五(３)⑩欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・経過措置の適用を受ける取引税率が６．３％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage5RateKbn")) = False Then
                        KihoRow("KazeiUriage5Rate") = ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku11CWariai"))  '確定第五(３)⑪欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・経過措置の適用を受ける取引税率が７．５％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage6RateKbn")) = False Then
                        KihoRow("KazeiUriage6Rate") = ShzNullReplace.NDec(Fhyo5_3Row("Fhyo5_3Kingaku12CWariai"))  '確定第五(３)⑫欄 金額　小数点第一位表示
                    End If

                Else
                    ' Same mapping as the schedule 5-(3) branch, reading columns 7F to 12F of
                    ' schedule 5-(1) in the same order.
                    Dim Fhyo5_1Row As DataRow = ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)

                    '1)税率別還付額・イ　税率が１０％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage1KingakuKbn")) = False Then
                        KihoRow("KazeiUriage1Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku7F")) / 1000, 0) '確定第５(1)⑦欄 千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　税率が８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage2KingakuKbn")) = False Then
                        KihoRow("KazeiUriage2Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku8F")) / 1000, 0) '確定第５(1)⑧欄 千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　税率が６．２４％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage3KingakuKbn")) = False Then
                        KihoRow("KazeiUriage3Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku9F")) / 1000, 0) '確定第５(1)⑨欄 千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　税率が７．８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage4KingakuKbn")) = False Then
                        KihoRow("KazeiUriage4Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku10F")) / 1000, 0) '確定第５(1)⑩欄 千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　経過措置の適用を受ける取引税率が６．３％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage5KingakuKbn")) = False Then
                        KihoRow("KazeiUriage5Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku11F")) / 1000, 0) '確定第５(1)⑪欄 千円未満四捨五入
                    End If
                    '1)税率別還付額・イ　経過措置の適用を受ける取引税率が７．５％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage6KingakuKbn")) = False Then
                        KihoRow("KazeiUriage6Kingaku") = Math.ToHalfAjust(ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku12F")) / 1000, 0) '確定第５(1)⑫欄 千円未満四捨五入
                    End If

                    '2)適用税率又は適用取引税率・税率が１０％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage1RateKbn")) = False Then
                        KihoRow("KazeiUriage1Rate") = ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku7FWariai"))  '確定第５(1)⑦欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・税率が８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage2RateKbn")) = False Then
                        KihoRow("KazeiUriage2Rate") = ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku8FWariai"))  '確定第５(1)⑧欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・税率が６．２４％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage3RateKbn")) = False Then
                        KihoRow("KazeiUriage3Rate") = ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku9FWariai"))  '確定第５(1)⑨欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・税率が７．８％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage4RateKbn")) = False Then
                        KihoRow("KazeiUriage4Rate") = ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku10FWariai"))  '確定第５(1)⑩欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・経過措置の適用を受ける取引税率が６．３％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage5RateKbn")) = False Then
                        KihoRow("KazeiUriage5Rate") = ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku11FWariai"))  '確定第５(1)⑪欄 金額　小数点第一位表示
                    End If
                    '2)適用税率又は適用取引税率・経過措置の適用を受ける取引税率が７．５％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage6RateKbn")) = False Then
                        KihoRow("KazeiUriage6Rate") = ShzNullReplace.NDec(Fhyo5_1Row("Fhyo5_1Kingaku12FWariai"))  '確定第５(1)⑫欄 金額　小数点第一位表示
                    End If

                End If
            End If

            '------------------------------------------------------------
            '２割特例の適用を受けないもの　控除対象課税売上規定あり
            '------------------------------------------------------------
            If ShzNullReplace.NBool(KomonsakiInfoRow("JigyobunruiKbn")) = False Then
                ' With JigyobunruiKbn off, the rates are not read from a schedule. They are worked
                ' out from the six amounts already in the row, entered or left from an earlier
                ' call. This block and the schedule block above never both run.
                Dim SumKazeiUriage As Decimal '対象項目の合計値
                ' Negative amounts count as zero in the total, so the divisor cannot be negative;
                ' for example amounts 300, -50 and 700 give a total of 1,000.
                SumKazeiUriage = System.Math.Max(0D, ShzNullReplace.NDec(KihoRow("KazeiUriage1Kingaku")))
                SumKazeiUriage += System.Math.Max(0D, ShzNullReplace.NDec(KihoRow("KazeiUriage2Kingaku")))
                SumKazeiUriage += System.Math.Max(0D, ShzNullReplace.NDec(KihoRow("KazeiUriage3Kingaku")))
                SumKazeiUriage += System.Math.Max(0D, ShzNullReplace.NDec(KihoRow("KazeiUriage4Kingaku")))
                SumKazeiUriage += System.Math.Max(0D, ShzNullReplace.NDec(KihoRow("KazeiUriage5Kingaku")))
                SumKazeiUriage += System.Math.Max(0D, ShzNullReplace.NDec(KihoRow("KazeiUriage6Kingaku")))
                ' A zero total would make the Decimal division below throw, so unlocked rates are
                ' set to zero instead.
                If SumKazeiUriage = 0 Then
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage1RateKbn")) = False Then
                        KihoRow("KazeiUriage1Rate") = 0D
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage2RateKbn")) = False Then
                        KihoRow("KazeiUriage2Rate") = 0D
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage3RateKbn")) = False Then
                        KihoRow("KazeiUriage3Rate") = 0D
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage4RateKbn")) = False Then
                        KihoRow("KazeiUriage4Rate") = 0D
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage5RateKbn")) = False Then
                        KihoRow("KazeiUriage5Rate") = 0D
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage6RateKbn")) = False Then
                        KihoRow("KazeiUriage6Rate") = 0D
                    End If
                Else

                    '1)税率別還付額・イ　税率が１０％の場合
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage1RateKbn")) = False Then
                        '[課税標準額に対する消費税の制限計算表の9.①]/[課税標準額に対する消費税額に関する計算表(内訳)の3.税率が３％、４％、５％、6.3％、7.5％のうち課されたものの額の合計額 + 4.税率が22％、6.24％、7.8％のうち課されたものの額の合計額]
                        KihoRow("KazeiUriage1Rate") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KazeiUriage1Kingaku")) / SumKazeiUriage * 100, 1)
                        ' Each rate is the amount's percentage share of the total, truncated to
                        ' one decimal place and then passed through RoundFrom0To100; for example
                        ' amounts 1 and 2 give 33.3 and 66.6. The numerator is the raw amount, not
                        ' the clamped one used in the total.
                        KihoRow("KazeiUriage1Rate") = RoundFrom0To100(ShzNullReplace.NDec(KihoRow("KazeiUriage1Rate")))
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage2RateKbn")) = False Then
                        KihoRow("KazeiUriage2Rate") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KazeiUriage2Kingaku")) / SumKazeiUriage * 100, 1)
                        KihoRow("KazeiUriage2Rate") = RoundFrom0To100(ShzNullReplace.NDec(KihoRow("KazeiUriage2Rate")))
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage3RateKbn")) = False Then
                        KihoRow("KazeiUriage3Rate") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KazeiUriage3Kingaku")) / SumKazeiUriage * 100, 1)
                        KihoRow("KazeiUriage3Rate") = RoundFrom0To100(ShzNullReplace.NDec(KihoRow("KazeiUriage3Rate")))
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage4RateKbn")) = False Then
                        KihoRow("KazeiUriage4Rate") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KazeiUriage4Kingaku")) / SumKazeiUriage * 100, 1)
                        KihoRow("KazeiUriage4Rate") = RoundFrom0To100(ShzNullReplace.NDec(KihoRow("KazeiUriage4Rate")))
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage5RateKbn")) = False Then
                        KihoRow("KazeiUriage5Rate") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KazeiUriage5Kingaku")) / SumKazeiUriage * 100, 1)
                        KihoRow("KazeiUriage5Rate") = RoundFrom0To100(ShzNullReplace.NDec(KihoRow("KazeiUriage5Rate")))
                    End If
                    If ShzNullReplace.NBool(KihoRow("KazeiUriage6RateKbn")) = False Then
                        KihoRow("KazeiUriage6Rate") = Math.RoundDown(ShzNullReplace.NDec(KihoRow("KazeiUriage6Kingaku")) / SumKazeiUriage * 100, 1)
                        KihoRow("KazeiUriage6Rate") = RoundFrom0To100(ShzNullReplace.NDec(KihoRow("KazeiUriage6Rate")))
                    End If
                End If

            End If
        End If
        '------------------------------------------------------------
        '13.課税売上高のあった場合
        '------------------------------------------------------------
        If ShzNullReplace.NBool(BaseRow("NiwaritokureiKbn")) Then
            '２割特例の適用を受けたもの
            If ShzNullReplace.NBool(Shz10PerKazeihyojunRow("Kingaku23Kbn")) = False Then
                ' Unless its own flag is set, Kingaku23 of T_Shz10PerKazeihyojun becomes
                ' KaniKingaku18 - KaniKingaku17. That is why this step follows the 17/18 section;
                ' for example 18 = 45,600 and 17 = 0 give 45,600.
                Shz10PerKazeihyojunRow("Kingaku23") = ShzNullReplace.NDec(KihoRow("KaniKingaku18")) - ShzNullReplace.NDec(KihoRow("KaniKingaku17"))
            End If
            ' Kingaku20 is recomputed as 21 + 22 + 23 whenever NiwaritokureiKbn is on, with no
            ' flag check, so it picks up the Kingaku23 just written.
            Shz10PerKazeihyojunRow("Kingaku20") = ShzNullReplace.NDec(Shz10PerKazeihyojunRow("Kingaku21")) + ShzNullReplace.NDec(Shz10PerKazeihyojunRow("Kingaku22")) + ShzNullReplace.NDec(Shz10PerKazeihyojunRow("Kingaku23"))

        End If


        ' This test reads NiwaritokureiKbn from the form row itself, not from T_ShzBase as the
        ' earlier sections do.
        If ShzNullReplace.NBool(KihoRow("NiwaritokureiKbn")) Then
            KihoRow("TokureitekiyoYuko") = False
            KihoRow("TokureitekiyoMuko") = False
        End If

        ' Only the local reference is dropped; the row stays in ds and is reached again through
        ' the With block below.
        KihoRow = Nothing
        '---------------------------------------------------------------------------
        'DS設定のあるT_ShzVR051ShinkokushoKani(申告書)の各項目について上限下限を見る
        '---------------------------------------------------------------------------
        ds = DatasetLimitCheck(ds, "T_ShzVR051ShinkokushoKani", 99999999999999D, -99999999999999D)
        ds = DatasetLimitCheck(ds, "T_Shz10PerKazeihyojun", 99999999999999D, -99999999999999D)

        '入力された値が範囲外なら設定された最大最小値を表示させる
        With ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
            ' Narrower per-column bounds come after the table-wide pass: plus or minus
            ' 99,999,999,999 for the six thousand-unit amounts and plus or minus 999.9 for the six
            ' one-decimal rates. Running them second keeps the tighter limits from being widened.
            .Item("KazeiUriage1Kingaku") = LimitCheck(.Item("KazeiUriage1Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage2Kingaku") = LimitCheck(.Item("KazeiUriage2Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage3Kingaku") = LimitCheck(.Item("KazeiUriage3Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage4Kingaku") = LimitCheck(.Item("KazeiUriage4Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage5Kingaku") = LimitCheck(.Item("KazeiUriage5Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage6Kingaku") = LimitCheck(.Item("KazeiUriage6Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage1Rate") = LimitCheck(.Item("KazeiUriage1Rate"), 999.9D, -999.9D)
            .Item("KazeiUriage2Rate") = LimitCheck(.Item("KazeiUriage2Rate"), 999.9D, -999.9D)
            .Item("KazeiUriage3Rate") = LimitCheck(.Item("KazeiUriage3Rate"), 999.9D, -999.9D)
            .Item("KazeiUriage4Rate") = LimitCheck(.Item("KazeiUriage4Rate"), 999.9D, -999.9D)
            .Item("KazeiUriage5Rate") = LimitCheck(.Item("KazeiUriage5Rate"), 999.9D, -999.9D)
            .Item("KazeiUriage6Rate") = LimitCheck(.Item("KazeiUriage6Rate"), 999.9D, -999.9D)
        End With
        ' The DataSet returned is the one handed back by the second DatasetLimitCheck call.
        Return ds
    End Function

#End Region
#End Region

End Class
