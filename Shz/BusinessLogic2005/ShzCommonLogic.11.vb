' Copies consumption-tax filing data from older form tables into newer form tables held in the
' same DataSet, and changes only the first row of each target table. Three methods copy a return's
' header fields from one typed row to another, one field at a time, and record the current user as
' last updater: simple form to 8per simple form, 8per simple form to 6Shu simple form, and 8per
' general form to V272 general form. The header fields cover the tax office, taxpayer address and
' names, accounting-method flags, refund bank account and margin notes.
' TransferShz8PerKazeiConvert pushes selected name columns of the income, sales and purchase
' tables into both the 8per and V272 tables through TransferConvert, which copies one column from
' row 0 of one table to row 0 of another. Every method edits the DataSet passed in, returns that
' same instance, and expects each named table to exist with at least one row.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCommonData


Partial Public Class ShzCommonLogic

#Region "◆申告書2005改修"
    ''' <summary>
    ''' 申告書（簡易）の内容を8%用申告書（簡易）へ移送
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="newDs">データセット</param>
    ''' <returns>変換されたデータセット</returns>
    Private Function TransferShz8PerShinkokushoKaniConvert(ByVal userContext As UserContextData, _
                                                           ByVal newDs As DataSet) As DataSet

        'データテーブル(ShinkokushoKani)
        Dim shinKokushoKaniData As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow = _
                CType(newDs.Tables("T_ShzShinkokushoKani"), _
                      ShzShinkokushoKaniData.T_ShzShinkokushoKaniDataTable)(0)
        'データテーブル(8PerShinkokushoKani)
        Dim shinkokushoKaniDataTable As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniDataTable = _
                                        CType(newDs.Tables("T_Shz8perShinkokushoKani"), _
                                              Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniDataTable)

        '同じデータが１件のみ存在する
        Dim shinCashDeferData As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = _
                                    shinkokushoKaniDataTable(0)

        ' Writes straight into the typed row taken from newDs, so the change lands in the caller's
        ' DataSet with no copy or merge step. Only the first row of each table is read or written,
        ' which matches the single-row assumption noted above. Each N-prefixed field is copied
        ' unchanged from the simple-form field of the same name.
        With shinCashDeferData
            .NShinkokushoSofuKbn = shinKokushoKaniData.NShinkokushoSofuKbn                  ' 申告書送付区分
            .NShokan = shinKokushoKaniData.NShokan
            .NYohi = shinKokushoKaniData.NYohi                                              ' 要否
            .NZeimuShochoName = shinKokushoKaniData.NZeimuShochoName                        ' 税務署長名
            .NZeimuShochoNameKbn = shinKokushoKaniData.NZeimuShochoNameKbn                  ' 税務署長名区分
            .NNozeichiAddressInyoMotoKbn = shinKokushoKaniData.NNozeichiAddressInyoMotoKbn  ' 納税地住所引用元区分
            .NNozeichiAddress1 = shinKokushoKaniData.NNozeichiAddress1                      ' 納税地住所１
            .NNozeichiAddress2 = shinKokushoKaniData.NNozeichiAddress2                      ' 納税地住所２
            .NNozeichiAddressKbn = shinKokushoKaniData.NNozeichiAddressKbn                  ' 納税地住所区分
            .NNozeichiTel = shinKokushoKaniData.NNozeichiTel                                ' 納税地電話番号
            .NNozeichiTelKbn = shinKokushoKaniData.NNozeichiTelKbn                          ' 納税地電話番号区分
            .NYagoFurigana = shinKokushoKaniData.NYagoFurigana                              ' 屋号フリガナ
            .NYagoFuriganaKbn = shinKokushoKaniData.NYagoFuriganaKbn                        ' 屋号フリガナ区分
            .NYago = shinKokushoKaniData.NYago                                              ' 屋号
            .NYagoKbn = shinKokushoKaniData.NYagoKbn                                        ' 屋号区分
            .NDaihyoshaFurigana = shinKokushoKaniData.NDaihyoshaFurigana                    ' 代表者フリガナ
            .NDaihyoshaFuriganaKbn = shinKokushoKaniData.NDaihyoshaFuriganaKbn              ' 代表者フリガナ区分
            .NDaihyoshaName = shinKokushoKaniData.NDaihyoshaName                            ' 代表者名
            .NDaihyoshaNameKbn = shinKokushoKaniData.NDaihyoshaNameKbn                      ' 代表者名区分
            .NKeiriTantoshaName = shinKokushoKaniData.NKeiriTantoshaName                    ' 経理担当者名
            .NKeiriTantoshaNameKbn = shinKokushoKaniData.NKeiriTantoshaNameKbn              ' 経理担当者名区分
            .NKappuKijunYuko = shinKokushoKaniData.NKappuKijunYuko                          ' 割賦基準（有）
            .NKappuKijunMuko = shinKokushoKaniData.NKappuKijunMuko                          ' 割賦基準（無）
            .NNobebaraiKijunYuko = shinKokushoKaniData.NNobebaraiKijunYuko                  ' 延払基準（有）
            .NNobebaraiKijunMuko = shinKokushoKaniData.NNobebaraiKijunMuko                  ' 延払基準（無）
            .NKojiShinkoKijunYuko = shinKokushoKaniData.NKojiShinkoKijunYuko                ' 工事進行基準（有）
            .NKojiShinkoKijunMuko = shinKokushoKaniData.NKojiShinkoKijunMuko                ' 工事進行基準（無）
            .NGenkinShugiYuko = shinKokushoKaniData.NGenkinShugiYuko                        ' 現金主義会計（有）
            .NGenkinShugiMuko = shinKokushoKaniData.NGenkinShugiMuko                        ' 現金主義会計（無）
            .NTokureiYuko = shinKokushoKaniData.NTokureiYuko                                ' 特例（有）
            .NTokureiMuko = shinKokushoKaniData.NTokureiMuko                                ' 特例（無）
            .NTokureitekiyoYuko = shinKokushoKaniData.NTokureitekiyoYuko                    ' 特例適用（有）
            .NTokureitekiyoMuko = shinKokushoKaniData.NTokureitekiyoMuko                    ' 特例適用（無）
            ' The refund-account block copies the bank, branch, deposit type, account number and
            ' postal-savings fields as they are; only the two flags below are handled differently.
            .NBankName = shinKokushoKaniData.NBankName                                      ' 金融機関名
            .NBankKbn = shinKokushoKaniData.NBankKbn                                        ' 金融機関区分
            .NShitenName = shinKokushoKaniData.NShitenName                                  ' 支店名
            ' The branch-name flag is not taken from the source. It is set to False on every
            ' transfer, so whatever the simple-form row held there is dropped, while NShitenName
            ' and NShitenKbn beside it come across unchanged.
            .ShitenNameKbn = False                                                          ' 支店名区分
            .NShitenKbn = shinKokushoKaniData.NShitenKbn                                    ' 支店区分
            .NYokinName = shinKokushoKaniData.NYokinName                                    ' 預金種目
            .NKozaBango = shinKokushoKaniData.NKozaBango                                    ' 口座番号
            ' Follows the same rule as the branch flag: the account-number flag is always reset to
            ' False rather than copied, even when NKozaBango above carries a value.
            .KozaBangoKbn = False                                                           ' 口座番号区分
            .NYubinkyokuName = shinKokushoKaniData.NYubinkyokuName                          ' 郵便局名
            .NYokinNo1 = shinKokushoKaniData.NYokinNo1                                      ' 貯金記号番号１
            .NYokinNo2 = shinKokushoKaniData.NYokinNo2                                      ' 貯金記号番号２
            .NRangaiUpper1 = shinKokushoKaniData.NRangaiUpper1                              ' 欄外（上段１）
            .NRangaiUpper2 = shinKokushoKaniData.NRangaiUpper2                              ' 欄外（上段２）
            .NRangaiLower1 = shinKokushoKaniData.NRangaiLower1                              ' 欄外（下段１）
            .NRangaiLower2 = shinKokushoKaniData.NRangaiLower2                              ' 欄外（下段２）
            ' The last-update user comes from the caller's context, not from the source row, so
            ' the target row records who ran the conversion. If userContext or its User is
            ' Nothing, this line throws after all the fields above have already been written.
            .LastUpdateUserID = userContext.User.UserID
        End With
        ' Returns the same DataSet that came in. No AcceptChanges is called, so the edits stay as
        ' pending changes on the 8per simple-form row for whatever later saves it.
        Return newDs

    End Function

    ''' <summary>
    ''' 課税データを8%用・V272用へ移送
    ''' </summary>
    ''' <param name="newDs">データセット</param>
    ''' <returns>変換されたデータセット</returns>
    Private Function TransferShz8PerKazeiConvert(ByVal newDs As DataSet) As DataSet

        '事業所得
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_Shz8perJigyoKazei", "JigyoKazeiName25")
        ' Each call copies one column from row 0 of the source table to row 0 of the destination
        ' table and returns the same DataSet, so reassigning newDs just keeps the chain readable.
        ' For business income, JigyoKazeiName25 through JigyoKazeiName30 are moved with one call
        ' per column.
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_Shz8perJigyoKazei", "JigyoKazeiName26")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_Shz8perJigyoKazei", "JigyoKazeiName27")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_Shz8perJigyoKazei", "JigyoKazeiName28")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_Shz8perJigyoKazei", "JigyoKazeiName29")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_Shz8perJigyoKazei", "JigyoKazeiName30")

        '農業所得
        newDs = TransferConvert(newDs, "T_ShzNogyoKazei", "T_Shz8perNogyoKazei", "NogyoKazeiName27")
        ' For agricultural income only NogyoKazeiName27 to NogyoKazeiName29 are moved;
        ' lower-numbered columns in the 8per table are left as they are.
        newDs = TransferConvert(newDs, "T_ShzNogyoKazei", "T_Shz8perNogyoKazei", "NogyoKazeiName28")
        newDs = TransferConvert(newDs, "T_ShzNogyoKazei", "T_Shz8perNogyoKazei", "NogyoKazeiName29")
        '不動産所得
        newDs = TransferConvert(newDs, "T_ShzFudosanKazei", "T_Shz8perFudosanKazei", "FudosanKazeiName3")
        ' For real-estate income two non-adjacent columns are moved, FudosanKazeiName3 and
        ' FudosanKazeiName12, and the columns between them are not touched. Taxable sales and
        ' taxable purchases each move only their ShotokuName column.
        newDs = TransferConvert(newDs, "T_ShzFudosanKazei", "T_Shz8perFudosanKazei", "FudosanKazeiName12")
        '課税売上
        newDs = TransferConvert(newDs, "T_ShzKazeiUriage", "T_Shz8perKazeiUriage", "KazeiUriageShotokuName")
        '課税仕入
        newDs = TransferConvert(newDs, "T_ShzKazeiShiire", "T_Shz8perKazeiShiire", "KazeiShiireShotokuName")

        '事業所得
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_ShzV272JigyoKazei", "JigyoKazeiName25")
        ' This second block repeats the same source columns with the V272 tables as destinations,
        ' so the 8per and V272 tables end up with identical values from one source row. Neither
        ' block reads the other's destination tables, so the two blocks do not depend on each
        ' other's order.
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_ShzV272JigyoKazei", "JigyoKazeiName26")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_ShzV272JigyoKazei", "JigyoKazeiName27")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_ShzV272JigyoKazei", "JigyoKazeiName28")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_ShzV272JigyoKazei", "JigyoKazeiName29")
        newDs = TransferConvert(newDs, "T_ShzJigyoKazei", "T_ShzV272JigyoKazei", "JigyoKazeiName30")

        '農業所得
        newDs = TransferConvert(newDs, "T_ShzNogyoKazei", "T_ShzV272NogyoKazei", "NogyoKazeiName27")
        ' The V272 agricultural range is the same as the 8per one, columns 27 to 29.
        newDs = TransferConvert(newDs, "T_ShzNogyoKazei", "T_ShzV272NogyoKazei", "NogyoKazeiName28")
        newDs = TransferConvert(newDs, "T_ShzNogyoKazei", "T_ShzV272NogyoKazei", "NogyoKazeiName29")

        '不動産所得
        newDs = TransferConvert(newDs, "T_ShzFudosanKazei", "T_ShzV272FudosanKazei", "FudosanKazeiName3")
        ' Uses the same two real-estate columns as the 8per block, 3 and 12.
        newDs = TransferConvert(newDs, "T_ShzFudosanKazei", "T_ShzV272FudosanKazei", "FudosanKazeiName12")

        '課税売上
        newDs = TransferConvert(newDs, "T_ShzKazeiUriage", "T_ShzV272KazeiUriage", "KazeiUriageShotokuName")

        '課税仕入
        newDs = TransferConvert(newDs, "T_ShzKazeiShiire", "T_ShzV272KazeiShiire", "KazeiShiireShotokuName")

        ' Returns the DataSet passed in, now holding all 26 column copies (13 per destination
        ' family). If a call fails partway, the copies already made stay in the DataSet, because
        ' nothing is rolled back.
        Return newDs

    End Function

    ''' <summary>
    ''' データ移送処理
    ''' </summary>
    ''' <param name="convertDs">データセット</param>
    ''' <param name="fromTableName">移送元テーブル名</param>
    ''' <param name="toTableName">移送先テーブル名</param>
    ''' <param name="colomName">フィールド名</param>
    ''' <returns>変換されたデータセット</returns>
    Private Function TransferConvert( _
                ByVal convertDs As DataSet, _
                ByVal fromTableName As String, _
                ByVal toTableName As String, _
                ByVal colomName As String) As DataSet

        ' The value moves through the untyped DataRow.Item(String) as an Object, DBNull included,
        ' and must be convertible to the destination column's type. The column name must exist in
        ' both tables. A table name missing from the DataSet yields Nothing and a
        ' NullReferenceException, an empty table raises IndexOutOfRangeException on Rows(0), and
        ' an unknown column raises ArgumentException. Rows after row 0 are ignored.
        convertDs.Tables(toTableName).Rows(0).Item(colomName) = _
                    convertDs.Tables(fromTableName).Rows(0).Item(colomName)
        ' Returns the same instance so callers can chain calls by reassigning, as
        ' TransferShz8PerKazeiConvert does.
        Return convertDs

    End Function

    ''' <summary>
    ''' 8%用申告書（簡易）の内容を6種用申告書（簡易）へ移送
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="newDs">データセット</param>
    ''' <returns>変換されたデータセット</returns>
    Private Function TransferShz6ShuShinkokushoKaniConvert(ByVal userContext As UserContextData, _
                                                           ByVal newDs As DataSet) As DataSet

        'データテーブル(8PerShinkokushoKani)
        Dim shinKokushoKaniData As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = _
                CType(newDs.Tables("T_Shz8perShinkokushoKani"), _
                      Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniDataTable)(0)
        'データテーブル(6ShuShinkokushoKani)
        Dim ShinkokushoKaniDataTable As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniDataTable = _
                                                CType(newDs.Tables("T_Shz6ShuShinkokushoKani"), _
                                                      Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniDataTable)

        '同じデータが１件のみ存在する
        Dim shinkoku6ShuRow As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow = _
                    ShinkokushoKaniDataTable(0)

        ' The field list is identical to the one in TransferShz8PerShinkokushoKaniConvert,
        ' including NShokan, the Yuko/Muko pairs and the Tokureitekiyo pair, but the source is the
        ' 8per simple-form row. If that row is filled by the other transfer, this method sees the
        ' transferred values only when the other transfer has run first.
        With shinkoku6ShuRow
            .NShinkokushoSofuKbn = shinKokushoKaniData.NShinkokushoSofuKbn                  ' 申告書送付区分
            .NShokan = shinKokushoKaniData.NShokan
            .NYohi = shinKokushoKaniData.NYohi                                              ' 要否
            .NZeimuShochoName = shinKokushoKaniData.NZeimuShochoName                        ' 税務署長名
            .NZeimuShochoNameKbn = shinKokushoKaniData.NZeimuShochoNameKbn                  ' 税務署長名区分
            .NNozeichiAddressInyoMotoKbn = shinKokushoKaniData.NNozeichiAddressInyoMotoKbn  ' 納税地住所引用元区分
            .NNozeichiAddress1 = shinKokushoKaniData.NNozeichiAddress1                      ' 納税地住所１
            .NNozeichiAddress2 = shinKokushoKaniData.NNozeichiAddress2                      ' 納税地住所２
            .NNozeichiAddressKbn = shinKokushoKaniData.NNozeichiAddressKbn                  ' 納税地住所区分
            .NNozeichiTel = shinKokushoKaniData.NNozeichiTel                                ' 納税地電話番号
            .NNozeichiTelKbn = shinKokushoKaniData.NNozeichiTelKbn                          ' 納税地電話番号区分
            .NYagoFurigana = shinKokushoKaniData.NYagoFurigana                              ' 屋号フリガナ
            .NYagoFuriganaKbn = shinKokushoKaniData.NYagoFuriganaKbn                        ' 屋号フリガナ区分
            .NYago = shinKokushoKaniData.NYago                                              ' 屋号
            .NYagoKbn = shinKokushoKaniData.NYagoKbn                                        ' 屋号区分
            .NDaihyoshaFurigana = shinKokushoKaniData.NDaihyoshaFurigana                    ' 代表者フリガナ
            .NDaihyoshaFuriganaKbn = shinKokushoKaniData.NDaihyoshaFuriganaKbn              ' 代表者フリガナ区分
            .NDaihyoshaName = shinKokushoKaniData.NDaihyoshaName                            ' 代表者名
            .NDaihyoshaNameKbn = shinKokushoKaniData.NDaihyoshaNameKbn                      ' 代表者名区分
            .NKeiriTantoshaName = shinKokushoKaniData.NKeiriTantoshaName                    ' 経理担当者名
            .NKeiriTantoshaNameKbn = shinKokushoKaniData.NKeiriTantoshaNameKbn              ' 経理担当者名区分
            .NKappuKijunYuko = shinKokushoKaniData.NKappuKijunYuko                          ' 割賦基準（有）
            .NKappuKijunMuko = shinKokushoKaniData.NKappuKijunMuko                          ' 割賦基準（無）
            .NNobebaraiKijunYuko = shinKokushoKaniData.NNobebaraiKijunYuko                  ' 延払基準（有）
            .NNobebaraiKijunMuko = shinKokushoKaniData.NNobebaraiKijunMuko                  ' 延払基準（無）
            .NKojiShinkoKijunYuko = shinKokushoKaniData.NKojiShinkoKijunYuko                ' 工事進行基準（有）
            .NKojiShinkoKijunMuko = shinKokushoKaniData.NKojiShinkoKijunMuko                ' 工事進行基準（無）
            .NGenkinShugiYuko = shinKokushoKaniData.NGenkinShugiYuko                        ' 現金主義会計（有）
            .NGenkinShugiMuko = shinKokushoKaniData.NGenkinShugiMuko                        ' 現金主義会計（無）
            .NTokureiYuko = shinKokushoKaniData.NTokureiYuko                                ' 特例（有）
            .NTokureiMuko = shinKokushoKaniData.NTokureiMuko                                ' 特例（無）
            .NTokureitekiyoYuko = shinKokushoKaniData.NTokureitekiyoYuko                    ' 特例適用（有）
            .NTokureitekiyoMuko = shinKokushoKaniData.NTokureitekiyoMuko                    ' 特例適用（無）
            .NBankName = shinKokushoKaniData.NBankName                                      ' 金融機関名
            .NBankKbn = shinKokushoKaniData.NBankKbn                                        ' 金融機関区分
            .NShitenName = shinKokushoKaniData.NShitenName                                  ' 支店名
            ' As in the 8per transfer, the branch-name flag is reset to False instead of being
            ' copied from the 8per row.
            .ShitenNameKbn = False                                                          ' 支店名区分
            .NShitenKbn = shinKokushoKaniData.NShitenKbn                                    ' 支店区分
            .NYokinName = shinKokushoKaniData.NYokinName                                    ' 預金種目
            .NKozaBango = shinKokushoKaniData.NKozaBango                                    ' 口座番号
            ' The account-number flag is likewise always reset to False, whatever NKozaBango
            ' holds.
            .KozaBangoKbn = False                                                           ' 口座番号区分
            .NYubinkyokuName = shinKokushoKaniData.NYubinkyokuName                          ' 郵便局名
            .NYokinNo1 = shinKokushoKaniData.NYokinNo1                                      ' 貯金記号番号１
            .NYokinNo2 = shinKokushoKaniData.NYokinNo2                                      ' 貯金記号番号２
            .NRangaiUpper1 = shinKokushoKaniData.NRangaiUpper1                              ' 欄外（上段１）
            .NRangaiUpper2 = shinKokushoKaniData.NRangaiUpper2                              ' 欄外（上段２）
            .NRangaiLower1 = shinKokushoKaniData.NRangaiLower1                              ' 欄外（下段１）
            .NRangaiLower2 = shinKokushoKaniData.NRangaiLower2                              ' 欄外（下段２）
            ' Records the user who runs the conversion. A Nothing context or User throws here
            ' after the fields above have already been written.
            .LastUpdateUserID = userContext.User.UserID
        End With
        ' Returns the caller's DataSet with the 6Shu simple-form row changed in place and its
        ' edits still pending.
        Return newDs

    End Function

    ''' <summary>
    ''' 8%用申告書（一般）の内容をV272用申告書（一般）へ移送
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="newDs">データセット</param>
    ''' <returns>変換されたデータセット</returns>
    Private Function TransferShzV272ShinkokushoIppanConvert(ByVal userContext As UserContextData, _
                                                            ByVal newDs As DataSet) As DataSet
        'データテーブル(8PerShinkokushoIppan)
        Dim shinKokushoKaniData As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow = _
                CType(newDs.Tables("T_Shz8PerShinkokushoIppan"), _
                      Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanDataTable)(0)
        'データテーブル(V272ShinkokushoIppan)
        Dim ShinkokushoKaniDataTable As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanDataTable = _
                                CType(newDs.Tables("T_ShzV272ShinkokushoIppan"), _
                                      ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanDataTable)

        '同じデータが１件のみ存在する
        Dim ippanV272Row As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = _
                    ShinkokushoKaniDataTable(0)

        ' The source was requested as "T_Shz8PerShinkokushoIppan" with a capital P. DataSet lookup
        ' by table name falls back to a case-insensitive match when there is no exact one, so a
        ' table whose name differs only in case still resolves, unless two tables differ only by
        ' case. The variable shinKokushoKaniData here holds that general-form row.
        With ippanV272Row
            .NShinkokushoSofuKbn = shinKokushoKaniData.NShinkokushoSofuKbn                  ' 申告書送付区分
            .NShokan = shinKokushoKaniData.NShokan
            .NYohi = shinKokushoKaniData.NYohi                                              ' 要否
            .NZeimuShochoName = shinKokushoKaniData.NZeimuShochoName                        ' 税務署長名
            .NZeimuShochoNameKbn = shinKokushoKaniData.NZeimuShochoNameKbn                  ' 税務署長名区分
            .NNozeichiAddressInyoMotoKbn = shinKokushoKaniData.NNozeichiAddressInyoMotoKbn  ' 納税地住所引用元区分
            .NNozeichiAddress1 = shinKokushoKaniData.NNozeichiAddress1                      ' 納税地住所１
            .NNozeichiAddress2 = shinKokushoKaniData.NNozeichiAddress2                      ' 納税地住所２
            .NNozeichiAddressKbn = shinKokushoKaniData.NNozeichiAddressKbn                  ' 納税地住所区分
            .NNozeichiTel = shinKokushoKaniData.NNozeichiTel                                ' 納税地電話番号
            .NNozeichiTelKbn = shinKokushoKaniData.NNozeichiTelKbn                          ' 納税地電話番号区分
            .NYagoFurigana = shinKokushoKaniData.NYagoFurigana                              ' 屋号フリガナ
            .NYagoFuriganaKbn = shinKokushoKaniData.NYagoFuriganaKbn                        ' 屋号フリガナ区分
            .NYago = shinKokushoKaniData.NYago                                              ' 屋号
            .NYagoKbn = shinKokushoKaniData.NYagoKbn                                        ' 屋号区分
            .NDaihyoshaFurigana = shinKokushoKaniData.NDaihyoshaFurigana                    ' 代表者フリガナ
            .NDaihyoshaFuriganaKbn = shinKokushoKaniData.NDaihyoshaFuriganaKbn              ' 代表者フリガナ区分
            .NDaihyoshaName = shinKokushoKaniData.NDaihyoshaName                            ' 代表者名
            .NDaihyoshaNameKbn = shinKokushoKaniData.NDaihyoshaNameKbn                      ' 代表者名区分
            ' Unlike the two simple-form transfers, this copy sets no NKeiriTantoshaName fields
            ' and no Tokureitekiyo pair; it goes straight from the representative fields to the
            ' accounting-method pairs.
            .NKappuKijunYuko = shinKokushoKaniData.NKappuKijunYuko                          ' 割賦基準（有）
            .NKappuKijunMuko = shinKokushoKaniData.NKappuKijunMuko                          ' 割賦基準（無）
            .NNobebaraiKijunYuko = shinKokushoKaniData.NNobebaraiKijunYuko                  ' 延払基準（有）
            .NNobebaraiKijunMuko = shinKokushoKaniData.NNobebaraiKijunMuko                  ' 延払基準（無）
            .NKojiShinkoKijunYuko = shinKokushoKaniData.NKojiShinkoKijunYuko                ' 工事進行基準（有）
            .NKojiShinkoKijunMuko = shinKokushoKaniData.NKojiShinkoKijunMuko                ' 工事進行基準（無）
            .NGenkinShugiYuko = shinKokushoKaniData.NGenkinShugiYuko                        ' 現金主義会計（有）
            .NGenkinShugiMuko = shinKokushoKaniData.NGenkinShugiMuko                        ' 現金主義会計（無）
            .NTokureiYuko = shinKokushoKaniData.NTokureiYuko                                ' 特例（有）
            .NTokureiMuko = shinKokushoKaniData.NTokureiMuko                                ' 特例（無）
            ' These three fields are copied only by this general-form transfer: the
            ' deduction-calculation setting and the blank flags for the taxable-base and
            ' local-consumption-tax columns.
            .NKoujoZeigakuCalc = shinKokushoKaniData.NKoujoZeigakuCalc                      ' 控除税額計算
            .NKazeiHyojunBlankKbn = shinKokushoKaniData.NKazeiHyojunBlankKbn                ' 課税標準欄空白区分
            .NChihoShohizeiBlankKbn = shinKokushoKaniData.NChihoShohizeiBlankKbn            ' 地方消費税欄空白区分
            .NBankName = shinKokushoKaniData.NBankName                                      ' 金融機関名
            .NBankKbn = shinKokushoKaniData.NBankKbn                                        ' 金融機関区分
            .NShitenName = shinKokushoKaniData.NShitenName                                  ' 支店名
            ' No ShitenNameKbn or KozaBangoKbn reset to False happens here. The branch and account
            ' fields are copied straight across from the 8per general-form row.
            .NShitenKbn = shinKokushoKaniData.NShitenKbn                                    ' 支店区分
            .NYokinName = shinKokushoKaniData.NYokinName                                    ' 預金種目
            .NKozaBango = shinKokushoKaniData.NKozaBango                                    ' 口座番号
            .NYubinkyokuName = shinKokushoKaniData.NYubinkyokuName                          ' 郵便局名
            .NYokinNo1 = shinKokushoKaniData.NYokinNo1                                      ' 貯金記号番号１
            .NYokinNo2 = shinKokushoKaniData.NYokinNo2                                      ' 貯金記号番号２
            .NRangaiUpper1 = shinKokushoKaniData.NRangaiUpper1                              ' 欄外（上段１）
            .NRangaiUpper2 = shinKokushoKaniData.NRangaiUpper2                              ' 欄外（上段２）
            .NRangaiLower1 = shinKokushoKaniData.NRangaiLower1                              ' 欄外（下段１）
            .NRangaiLower2 = shinKokushoKaniData.NRangaiLower2                              ' 欄外（下段２）
            ' The last updater is the user running the conversion, as in the simple-form
            ' transfers, and a Nothing context throws only after the fields above have been
            ' written.
            .LastUpdateUserID = userContext.User.UserID
        End With
        ' Returns the same DataSet with the V272 general-form row edited in place; any rows after
        ' the first in either table are left unchanged.
        Return newDs

    End Function

#End Region
End Class
