' Converts consumer-tax return data held in the shared dataResultDs dataset between two table
' layouts. The business-income routine goes from the V272 layout to the 8per layout, and the
' agricultural-income routine goes from 8per to V272. Each routine reads the first row of a source
' table and fills a newly created row of the target table field by field. It then stamps the
' current user's ID into NLastUpdateUserID and swaps that row in for whatever row the target table
' held. Both need the source table to be populated before they are called, and both leave the
' target holding the converted row in Added state.
Option Explicit On
Option Strict On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Common.BusinessLogic

Partial Public Class ShzOutputStyleConvertLogic : Inherits BusinessLogicBase

#Region " v27.2消費税データ変換 "
       ''' <summary>
       ''' 8表 事業所得に係る消費税及び地方消費税の確定申告書へコピー
       ''' </summary>
       ''' <param name="usercontext">ユーザーコンテクスト</param>
       ''' <remarks>事業所得に係る消費税及び地方消費税の確定申告書を読込み、8表 事業所得に係る消費税及び地方消費税の確定申告書へ新規データを作成する。</remarks>
       Private Sub Set8PerJigyoKazeiDataFromV272JigyoKazei(ByVal usercontext As UserContextData)

           ' Only row 0 of the source table is read, and any further rows are ignored. Indexing an
           ' empty typed table throws, so the source table must already hold a row before this
           ' routine runs.
           Dim yoshikiRow As ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow = dataResultDs.ShzV272JigyoKazei.T_ShzV272JigyoKazei(0)
           ' NewT_Shz8perJigyoKazeiRow creates a detached row that carries the table's column
           ' defaults. The assignments below do not touch the table until the row is added at the
           ' end, so any column left unassigned keeps its default value.
           Dim shz8perrow As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow = dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.NewT_Shz8perJigyoKazeiRow()

           ' Inside this With block a leading dot reads from the source row, while every target
           ' assignment is written explicitly against shz8perrow.
           With yoshikiRow
               ' 基本項目
               shz8perrow.NJimushoID = .NJimushoID
               ' NJimushoID and NNaibuID are copied first and unchanged, which ties the new row to
               ' the same office and internal IDs as the source row.
               shz8perrow.NNaibuID = .NNaibuID
               ' The application category is hard-coded to the string "1" rather than read from
               ' the source, so it is the same for every converted row.
               shz8perrow.NJigyoKazeiZeiTekiyoKbn = "1"             '事業所得に係る消費税（国税）

               '(1)課税標準額に対する消費税額及び地方消費税額の合計額
               shz8perrow.NJigyoKazei1A = .NJigyoKazei1A           '合計
               shz8perrow.NJigyoKazei1B = .NJigyoKazei1B           '国税
               shz8perrow.SetJigyoKazei1CNull()                    'ねじり還付金国税
               shz8perrow.SetJigyoKazei1DNull()                    'ねじり還付金地方税
               ' The source C column shifts one slot over to the target's E column, because the
               ' target has extra C and D columns that are cleared just above. This pattern (A to
               ' A, B to B, null C, null D, C to E) repeats for most items below. For example, a
               ' source 1C of 500 becomes target 1E = 500, with target 1C and 1D left null.
               shz8perrow.NJigyoKazei1E = .NJigyoKazei1C           '地方税
               '(2)還付税額のうち既に還付を受けた税額
               shz8perrow.NJigyoKazei2A = .NJigyoKazei2A
               '(3)課税資産の譲渡等の対価の額
               shz8perrow.NJigyoKazei3A = .NJigyoKazei3A           '合計
               shz8perrow.NJigyoKazei3B = .NJigyoKazei3B           '国税
               shz8perrow.SetJigyoKazei3CNull()                    'ねじり還付金国税
               shz8perrow.SetJigyoKazei3DNull()                    'ねじり還付金地方税
               shz8perrow.NJigyoKazei3E = .NJigyoKazei3C           '地方税
               ' Item 4A has no source counterpart in this conversion and is written as null. The
               ' same happens to 7A, to all five columns of item 32 and to 33A.
               shz8perrow.SetJigyoKazei4ANull()
               ' Items 5 and 6, like item 2 above, carry only a total, so just the A column is
               ' copied.
               shz8perrow.NJigyoKazei5A = .NJigyoKazei5A
               shz8perrow.NJigyoKazei6A = .NJigyoKazei6A
               '-----------------
               shz8perrow.SetJigyoKazei7ANull()                                    '新規テーブル
               '-----------------
               shz8perrow.NJigyoKazei8A = .NJigyoKazei8A           '合計
               shz8perrow.NJigyoKazei8B = .NJigyoKazei8B           '国税
               shz8perrow.SetJigyoKazei8CNull()                    'ねじり還付金国税
               shz8perrow.SetJigyoKazei8DNull()                    'ねじり還付金地方税
               shz8perrow.NJigyoKazei8E = .NJigyoKazei8C           '地方税
               '(2)控除不足還付税額
               shz8perrow.NJigyoKazei9A = .NJigyoKazei9A           '合計
               shz8perrow.NJigyoKazei9B = .NJigyoKazei9B           '国税
               shz8perrow.SetJigyoKazei9CNull()                    'ねじり還付金国税
               shz8perrow.SetJigyoKazei9DNull()                    'ねじり還付金地方税
               shz8perrow.NJigyoKazei9E = .NJigyoKazei9C           '地方税
               '(10)残存控除対象外消費税額
               shz8perrow.NJigyoKazei10A = .NJigyoKazei10A         '合計
               ' Item 10 copies its total and moves 10C to 10E, but nothing is assigned to 10B, so
               ' that column keeps the new row's default.
               shz8perrow.SetJigyoKazei10CNull()                   'ねじり還付金国税
               shz8perrow.SetJigyoKazei10DNull()                   'ねじり還付金地方税
               shz8perrow.NJigyoKazei10E = .NJigyoKazei10C         '地方税
               '(39)控除税額
               shz8perrow.NJigyoKazei11A = .NJigyoKazei11A         '合計
               shz8perrow.NJigyoKazei11B = .NJigyoKazei11B         '国税
               shz8perrow.SetJigyoKazei11CNull()                   'ねじり還付金国税
               shz8perrow.SetJigyoKazei11DNull()                   'ねじり還付金地方税
               shz8perrow.NJigyoKazei11E = .NJigyoKazei11C         '地方税
               '(12)還付額
               shz8perrow.NJigyoKazei12A = .NJigyoKazei12A         '合計
               shz8perrow.NJigyoKazei12B = .NJigyoKazei12B         '国税
               shz8perrow.SetJigyoKazei12CNull()                   'ねじり還付金国税
               shz8perrow.SetJigyoKazei12DNull()                   'ねじり還付金地方税
               shz8perrow.NJigyoKazei12E = .NJigyoKazei12C         '地方税
               '(13)中間納付額
               shz8perrow.NJigyoKazei13A = .NJigyoKazei13A         '合計
               shz8perrow.NJigyoKazei13B = .NJigyoKazei13B         '国税
               shz8perrow.SetJigyoKazei13CNull()              '謳｢出
               shz8perrow.SetJigyoKazei13DNull()
               shz8perrow.NJigyoKazei13E = .NJigyoKazei13C         '謳｢入
               '(14)納付額
               shz8perrow.NJigyoKazei14A = .NJigyoKazei14A         '合計
               shz8perrow.NJigyoKazei14B = .NJigyoKazei14B         '国税
               shz8perrow.SetJigyoKazei14CNull()                   'ねじり還付金国税
               shz8perrow.SetJigyoKazei14DNull()                   'ねじり還付金地方税
               shz8perrow.NJigyoKazei14E = .NJigyoKazei14C         '地方税
               '(40)控除不足還付税額の計算
               '１.中間納付還付特例分
               shz8perrow.NJigyoKazei15A = .NJigyoKazei15A         '合計
               ' Item 15 copies only its total and clears 15B; no other column of item 15 is
               ' assigned.
               shz8perrow.SetJigyoKazei15BNull()              '謳｢入
               '２.その他還付分
               shz8perrow.NJigyoKazei16A = .NJigyoKazei16A         '合計
               ' Item 16 copies its total and moves 16C to 16E, but 16B is never assigned, unlike
               ' items such as 14 that also copy B. Item 17 below is handled the same way.
               shz8perrow.SetJigyoKazei16CNull()              '謳｢出
               shz8perrow.SetJigyoKazei16DNull()              '謳｢入
               shz8perrow.NJigyoKazei16E = .NJigyoKazei16C         '地方税
               '(41)中間納付還付税額
               shz8perrow.NJigyoKazei17A = .NJigyoKazei17A         '合計
               shz8perrow.SetJigyoKazei17CNull()              '謳｢出
               shz8perrow.SetJigyoKazei17DNull()              '謳｢入
               shz8perrow.NJigyoKazei17E = .NJigyoKazei17C         '地方税
               '(42)納税額
               shz8perrow.NJigyoKazei18A = .NJigyoKazei18A         '合計
               ' Items 18, 22 and 24 copy only their total and clear the B column instead of
               ' mapping it.
               shz8perrow.SetJigyoKazei18BNull()              '謳｢入
               '(43)差引税額
               shz8perrow.NJigyoKazei19A = .NJigyoKazei19A         '合計
               shz8perrow.NJigyoKazei19B = .NJigyoKazei19B         '国税
               shz8perrow.SetJigyoKazei19CNull()              '謳｢出
               shz8perrow.SetJigyoKazei19DNull()              '謳｢入
               shz8perrow.NJigyoKazei19E = .NJigyoKazei19C         '地方税
               '(44)申告譲渡割額
               shz8perrow.NJigyoKazei20A = .NJigyoKazei20A         '合計
               shz8perrow.NJigyoKazei20B = .NJigyoKazei20B         '国税
               shz8perrow.SetJigyoKazei20CNull()              '謳｢出
               shz8perrow.SetJigyoKazei20DNull()              '謳｢入
               shz8perrow.NJigyoKazei20E = .NJigyoKazei20C         '地方税
               '(68)差引税額
               shz8perrow.NJigyoKazei21A = .NJigyoKazei21A         '合計
               shz8perrow.NJigyoKazei21B = .NJigyoKazei21B         '国税
               shz8perrow.SetJigyoKazei21CNull()              '謳｢出
               shz8perrow.SetJigyoKazei21DNull()              '謳｢入
               shz8perrow.NJigyoKazei21E = .NJigyoKazei21C         '地方税
               '(47)中間申告譲渡割還付額
               shz8perrow.NJigyoKazei22A = .NJigyoKazei22A         '合計
               shz8perrow.SetJigyoKazei22BNull()              '謳｢入
               '(45)納付額
               shz8perrow.NJigyoKazei23A = .NJigyoKazei23A         '合計
               shz8perrow.NJigyoKazei23B = .NJigyoKazei23B         '国税
               shz8perrow.SetJigyoKazei23CNull()              '謳｢出
               shz8perrow.SetJigyoKazei23DNull()              '謳｢入
               shz8perrow.NJigyoKazei23E = .NJigyoKazei23C         '地方税
               '(69)中間納付額
               shz8perrow.NJigyoKazei24A = .NJigyoKazei24A         '合計
               shz8perrow.SetJigyoKazei24BNull()              '謳｢入
               'その他項目
               shz8perrow.NJigyoKazeiName25 = .NJigyoKazeiName25   '項目名称
               shz8perrow.NJigyoKazei25A = .NJigyoKazei25A         '合計
               shz8perrow.NJigyoKazei25B = .NJigyoKazei25B         '国税
               shz8perrow.SetJigyoKazei25CNull()              '謳｢出
               shz8perrow.SetJigyoKazei25DNull()              '謳｢入
               shz8perrow.NJigyoKazei25E = .NJigyoKazei25C         '地方税
               '第六号様式（第四十七条関係）
               '(2)ねじり還付額の計(39)
               shz8perrow.NJigyoKazeiName26 = .NJigyoKazeiName26   '項目名称
               shz8perrow.NJigyoKazei26A = .NJigyoKazei26A         '合計
               shz8perrow.NJigyoKazei26B = .NJigyoKazei26B         '国税
               shz8perrow.SetJigyoKazei26CNull()                   'ねじり還付金国税
               shz8perrow.SetJigyoKazei26DNull()                   'ねじり還付金地方税
               shz8perrow.NJigyoKazei26E = .NJigyoKazei26C         '地方税
               '(4)課税標準となる消費税額A(23)+(24) ←(1)
               shz8perrow.NJigyoKazeiName27 = .NJigyoKazeiName27   '項目名称
               shz8perrow.NJigyoKazei27A = .NJigyoKazei27A         '合計
               shz8perrow.NJigyoKazei27B = .NJigyoKazei27B         '国税
               shz8perrow.SetJigyoKazei27CNull()                   'ねじり還付金国税
               shz8perrow.SetJigyoKazei27DNull()                   'ねじり還付金地方税
               shz8perrow.NJigyoKazei27E = .NJigyoKazei27C         '地方税
               'その他項目
               shz8perrow.NJigyoKazeiName28 = .NJigyoKazeiName28   '項目名称
               shz8perrow.NJigyoKazei28A = .NJigyoKazei28A         '合計
               shz8perrow.NJigyoKazei28B = .NJigyoKazei28B         '国税
               shz8perrow.SetJigyoKazei28CNull()              '謳｢出
               shz8perrow.SetJigyoKazei28DNull()              '謳｢入
               shz8perrow.NJigyoKazei28E = .NJigyoKazei28C         '地方税
               'その他項目
               shz8perrow.NJigyoKazeiName29 = .NJigyoKazeiName29   '項目名称
               shz8perrow.NJigyoKazei29A = .NJigyoKazei29A         '合計
               shz8perrow.NJigyoKazei29B = .NJigyoKazei29B         '国税
               shz8perrow.SetJigyoKazei29CNull()              '謳｢出
               shz8perrow.SetJigyoKazei29DNull()              '謳｢入
               shz8perrow.NJigyoKazei29E = .NJigyoKazei29C         '地方税
               'その他項目
               shz8perrow.NJigyoKazeiName30 = .NJigyoKazeiName30   '項目名称
               shz8perrow.NJigyoKazei30A = .NJigyoKazei30A         '合計
               shz8perrow.NJigyoKazei30B = .NJigyoKazei30B         '国税
               shz8perrow.SetJigyoKazei30CNull()              '謳｢出
               shz8perrow.SetJigyoKazei30DNull()              '謳｢入
               shz8perrow.NJigyoKazei30E = .NJigyoKazei30C         '地方税
               '(5)差引税額(42)
               shz8perrow.NJigyoKazei31A = .NJigyoKazei31A         '合計
               shz8perrow.NJigyoKazei31B = .NJigyoKazei31B         '国税
               shz8perrow.SetJigyoKazei31CNull()              '謳｢出
               shz8perrow.SetJigyoKazei31DNull()              '謳｢入
               shz8perrow.NJigyoKazei31E = .NJigyoKazei31C         '地方税
               '(6)中間申告(予定申告)納付額(43)
               shz8perrow.SetJigyoKazei32ANull()              '謳｢出
               shz8perrow.SetJigyoKazei32BNull()              '謳｢入
               shz8perrow.SetJigyoKazei32CNull()              '謳｢出　地方税
               shz8perrow.SetJigyoKazei32DNull()         '国税
               shz8perrow.SetJigyoKazei32ENull()         '地方税
               '(7)中間申告(確定申告)納付額(50)
               shz8perrow.SetJigyoKazei33ANull()              '謳｢出
               '【システム制御項目】
               shz8perrow.NLastUpdateUserID = usercontext.User.UserID
           End With
           ' RemoveAt drops the first row from the collection outright instead of marking it
           ' Deleted, and only when the target table holds a row. The replacement
           ' is then appended, so with a single row per return the converted row ends up back at
           ' index 0 with RowState Added.
           If dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.Rows.Count > 0 Then dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.Rows.RemoveAt(0)
           ' Table constraint checks, such as a primary key or a non-null column, run at this add.
           ' If it throws, the previous row has already been removed and the table is left without
           ' a row.
           dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei.AddT_Shz8perJigyoKazeiRow(shz8perrow)
       End Sub
#End Region

#Region " v27.2消費税データ変換 "
       ''' <summary>
       ''' 8表 農業所得に係る消費税及び地方消費税の確定申告書
       ''' </summary>
       ''' <param name="usercontext">ユーザーコンテクスト</param>
       ''' <remarks>8表 農業所得に係る消費税及び地方消費税の確定申告書を読込み、2号様式（1） 消費税及び地方消費税の確定申告書へ新規データを作成する。</remarks>
       Private Sub SetV272NogyoKazeiDataFrom8PerNogyoKazei(ByVal usercontext As UserContextData)

           ' This routine runs in the reverse direction for agricultural income, with row 0 of the
           ' 8per table as the source. As above, it throws when that table is empty and ignores
           ' any later rows.
           Dim yoshikiRow As Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow = dataResultDs.Shz8perNogyoKazei.T_Shz8perNogyoKazei(0)
           ' The V272 row is created detached with column defaults and joins the table only at the
           ' final add, so columns never assigned below keep those defaults.
           Dim shzv272row As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow = dataResultDs.ShzV272NogyoKazei.T_ShzV272NogyoKazei.NewT_ShzV272NogyoKazeiRow()

           With yoshikiRow
               ' 基本項目
               shzv272row.NJimushoID = .NJimushoID
               shzv272row.NNaibuID = .NNaibuID
               '(1)課税標準額に対する消費税額及び地方消費税額の合計額
               shzv272row.NNogyoKazei1A = .NogyoKazei1B + .NogyoKazei1E            '合計
               shzv272row.NNogyoKazei1B = .NNogyoKazei1B                        '国税
               ' The target's C column is cleared instead of receiving the source's E value, which
               ' is already folded into the total above.
               shzv272row.SetNogyoKazei1CNull()        '地方消費税
               ' For the Kaji line the target total comes from the source's E column alone, with
               ' no addition, and the target C is cleared.
               shzv272row.NNogyoKazei2KajiA = .NNogyoKazei2KajiE                        '合計
               shzv272row.SetNogyoKazei2KajiCNull()        '1は、(14)の金額
               shzv272row.NNogyoKazei2JigyoA = .NogyoKazei2JigyoB + .NogyoKazei2JigyoE           '合計
               shzv272row.NNogyoKazei2JigyoB = .NNogyoKazei2JigyoB  'B、Cは、項目見出しの()内の率を掛けた金額
               shzv272row.SetNogyoKazei2JigyoCNull()
               '(3)課税資産の譲渡等の対価の額
               shzv272row.NNogyoKazei3A = .NogyoKazei3B + .NogyoKazei3E            '合計
               shzv272row.NNogyoKazei3B = .NNogyoKazei3B                        '国税
               shzv272row.SetNogyoKazei3CNull()  'AはBに、Aは(3)の金額を記載する。                        '地方消費税
               ' The Misei amount runs the other way round from the tax items: the source E column
               ' lands in the target C column.
               shzv272row.NNogyoKazeiMiseiC = .NNogyoKazeiMiseiE    'Cは、「自動販売機及び自動サービス機により行われる農林水産物の譲渡があるため課税標準の計算の特例を適用して計算している」に○（チェック）を入れたときは、（97）の金額を記載する。
               ' Item 4 is cleared in all three columns, and 7A below is cleared too; neither has
               ' a source value mapped here.
               shzv272row.SetNogyoKazei4ANull()
               shzv272row.SetNogyoKazei4BNull()
               shzv272row.SetNogyoKazei4CNull()
               ' Items 5 and 6 copy their totals straight across, A to A, with no sum.
               shzv272row.NNogyoKazei5A = .NNogyoKazei5A            '合計
               shzv272row.NNogyoKazei6A = .NNogyoKazei6A            '合計
               shzv272row.SetNogyoKazei7ANull()
               '(9)控除対象仕入税額
               shzv272row.NNogyoKazei8A = .NogyoKazei8B + .NogyoKazei8E           '合計
               shzv272row.NNogyoKazei8B = .NNogyoKazei8B            '国税
               shzv272row.SetNogyoKazei8CNull()    '地方消費税
               '(2)控除不足還付税額
               shzv272row.NNogyoKazei9A = .NogyoKazei9B + .NogyoKazei9E           '合計
               shzv272row.NNogyoKazei9B = .NNogyoKazei9B            '国税
               shzv272row.SetNogyoKazei9CNull()    '地方消費税
               '(10)残存控除対象外消費税額
               shzv272row.NNogyoKazei10A = .NogyoKazei10B + .NogyoKazei10E            '合計
               shzv272row.NNogyoKazei10B = .NNogyoKazei10B      '国税
               shzv272row.SetNogyoKazei10CNull()    '地方消費税
               '(39)控除税額
               shzv272row.NNogyoKazei11A = .NogyoKazei11B + .NogyoKazei11E            '合計
               shzv272row.NNogyoKazei11B = .NNogyoKazei11B      '国税
               shzv272row.SetNogyoKazei11CNull()   '地方消費税
               '(12)還付額
               shzv272row.NNogyoKazei12A = .NogyoKazei12B + .NogyoKazei12E            '合計
               shzv272row.NNogyoKazei12B = .NNogyoKazei12B      '国税
               shzv272row.SetNogyoKazei12CNull()   '地方消費税
               '(13)中間納付額
               shzv272row.NNogyoKazei13A = .NNogyoKazei13E            '合計
               shzv272row.SetNogyoKazei13CNull()
               '(14)納付額
               shzv272row.NNogyoKazei14A = .NNogyoKazei14E            '合計
               shzv272row.SetNogyoKazei14CNull()
               '(40)控除不足還付税額の計算
               '１.中間納付還付特例分
               shzv272row.NNogyoKazei15A = .NNogyoKazei15E            '合計
               shzv272row.SetNogyoKazei15CNull()
               '２.その他還付分
               shzv272row.NNogyoKazei16A = .NNogyoKazei16E            '合計
               shzv272row.SetNogyoKazei16CNull()
               '(41)中間納付還付税額
               shzv272row.NNogyoKazei17A = .NogyoKazei17B + .NogyoKazei17E           '合計
               shzv272row.NNogyoKazei17B = .NNogyoKazei17B      '国税
               shzv272row.SetNogyoKazei17CNull()   '地方消費税
               '(42)納税額
               shzv272row.NNogyoKazei18A = .NNogyoKazei18E            '合計
               shzv272row.SetNogyoKazei18CNull()
               '(43)差引税額
               shzv272row.NNogyoKazei19A = .NNogyoKazei19A         '合計
               shzv272row.SetNogyoKazei19BNull()
               '(44)中間申告譲渡割額
               shzv272row.NNogyoKazei20A = .NNogyoKazei20A         '合計
               shzv272row.SetNogyoKazei20BNull()
               '(68)差引税額
               shzv272row.NNogyoKazei21A = .NogyoKazei21B + .NogyoKazei21E           '合計
               shzv272row.NNogyoKazei21B = .NNogyoKazei21B   '国税
               shzv272row.SetNogyoKazei21CNull()   '地方消費税
               '(47)中間申告譲渡割還付額
               shzv272row.NNogyoKazei22A = .NogyoKazei22B + .NogyoKazei22E           '合計
               shzv272row.NNogyoKazei22B = .NNogyoKazei22B   '国税
               shzv272row.SetNogyoKazei22CNull()   '地方消費税
               '(45)納付額
               shzv272row.NNogyoKazei23A = .NNogyoKazei23A            '合計
               shzv272row.SetNogyoKazei23BNull()
               '(69)中間納付額
               shzv272row.NNogyoKazei24A = .NogyoKazei24B + .NogyoKazei24E           '合計
               shzv272row.NNogyoKazei24B = .NNogyoKazei24B   '国税
               shzv272row.SetNogyoKazei24CNull()   '地方消費税
               'X(5)追加（項目名称および金額をそのまま転記）
               shzv272row.NNogyoKazei25A = .NogyoKazei25B + .NogyoKazei25E           '合計
               shzv272row.NNogyoKazei25B = .NNogyoKazei25B      '国税
               shzv272row.SetNogyoKazei25CNull()                    '800,000円除外消費税額
               ''(25)
               ''(2)ねじり還付額の計(39)のその他項目
               shzv272row.NNogyoKazei26A = .NNogyoKazei26A         '合計
               shzv272row.SetNogyoKazei26BNull()                    '800,000円除外消費税額
               '(4)課税標準とする消費税額A(23)+(24)のその他項目
               shzv272row.NNogyoKazeiName27 = .NNogyoKazeiName27
               shzv272row.NNogyoKazei27A = .NogyoKazei27B + .NogyoKazei27E           '合計
               shzv272row.NNogyoKazei27B = .NNogyoKazei27B  '国税
               shzv272row.SetNogyoKazei27CNull()                    '800,000円除外消費税額
               shzv272row.NNogyoKazeiName28 = .NNogyoKazeiName28    'その他項目
               shzv272row.NNogyoKazei28A = .NogyoKazei28B + .NogyoKazei28E            '合計
               shzv272row.NNogyoKazei28B = .NNogyoKazei28B  '国税
               shzv272row.SetNogyoKazei28CNull()                    '800,000円除外消費税額
               shzv272row.NNogyoKazeiName29 = .NNogyoKazeiName29    'その他項目
               shzv272row.NNogyoKazei29A = .NogyoKazei29B + .NogyoKazei29E            '合計
               shzv272row.NNogyoKazei29B = .NNogyoKazei29B  '国税
               shzv272row.SetNogyoKazei29CNull()                    '800,000円除外消費税額
               shzv272row.NNogyoKazei30A = .NogyoKazei30B + .NogyoKazei30E            '合計
               shzv272row.NNogyoKazei30B = .NNogyoKazei30B  '国税
               shzv272row.SetNogyoKazei30CNull()                    '800,000円除外消費税額
               '(5)差引税額(42)
               shzv272row.SetNogyoKazei31ANull()
               shzv272row.SetNogyoKazei31BNull()
               shzv272row.SetNogyoKazei31CNull()
               '(6)中間申告(予定申告)納付額(43)
               shzv272row.NNogyoKazei32A = .NNogyoKazei32A
               '(7)中間申告(確定申告)納付額(50)
               shzv272row.NNogyoKazei33A = .NNogyoKazei33A
               ' Change 2011/4/26 (税務署別) -------------------- Start
               shzv272row.NNogyoKazei34A = .NNogyoKazei34A
               ' Change 2011/4/26 (税務署別) -------------------- End
               shzv272row.SetNogyoKazei35ANull()
               shzv272row.SetNogyoKazei36ANull()

               '【システム制御項目】
               shzv272row.NLastUpdateUserID = usercontext.User.UserID
           End With
           ' This follows the same rule as the business-income table. A row the target holds
           ' is discarded by RemoveAt without tracking a deletion, and the new row is
           ' appended as an added row.
           If dataResultDs.ShzV272NogyoKazei.T_ShzV272NogyoKazei.Rows.Count > 0 Then dataResultDs.ShzV272NogyoKazei.T_ShzV272NogyoKazei.Rows.RemoveAt(0)
           ' As in the business-income routine, constraint checks run at this add. If it throws,
           ' the old row has already been discarded and the table holds no row.
           dataResultDs.ShzV272NogyoKazei.T_ShzV272NogyoKazei.AddT_ShzV272NogyoKazeiRow(shzv272row)
       End Sub
#End Region

   End Class
