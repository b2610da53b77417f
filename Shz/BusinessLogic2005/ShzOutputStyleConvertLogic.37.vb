#Region "Imports"
Imports Jalnorex.Tools.Warning
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Core
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports DSshz10perFhyo5_2Kani = Jalnorex.Ixvorio.Shz.Data2005.Shz10PerFhyo5_2KaniData
Imports DSshz6ShuFhyo5_2Kani = Jalnorex.Ixvorio.Shz.Data2005.Shz6ShuFhyo5_2KaniData

#End Region

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "Private Member"
#End Region

#Region "PrivateMethod"


    ''' <summary>
    ''' Copies every line of the attachment from the first row of the 10Per table into the first row
    ''' of the 6Shu table. Each target column is overwritten with the source value. The source row
    ''' is only read. Source columns ending in X feed the target's D columns; A, B and C map to A, B
    ''' and C. No AcceptChanges is called, so the target row stays in a Modified state for whatever
    ''' saves the DataSet.
    ''' </summary>
    Private Sub Set6ShuFhyo5_2KaniDataFrom10PerFhyo5_2Kani()
        ' Index 0 assumes the 10Per table already holds a row. On an empty table this indexer
        ' throws before anything is written. Rows after the first are never read.
        Dim shz10PerFhyo5_2KaniRow As DSshz10perFhyo5_2Kani.T_Shz10PerFhyo5_2KaniRow = Me.dataResultDs.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)
        ' The target row must also exist already, because this method only assigns into it and
        ' never adds one. If a later step fails, columns written before it stay changed, since
        ' nothing here rolls them back.
        Dim shz6ShuFhyo5_2KaniRow As DSshz6ShuFhyo5_2Kani.T_Shz6ShuFhyo5_2KaniRow = Me.dataResultDs.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)

        '政令市事務所コード
        shz6ShuFhyo5_2KaniRow.NJimushoID = shz10PerFhyo5_2KaniRow.NJimushoID
        '内部コード
        shz6ShuFhyo5_2KaniRow.NNaibuID = shz10PerFhyo5_2KaniRow.NNaibuID


        '課税標準額 ここから *******************************************************
        'MOD()金額相当の手入力に伴う　↑右記手入力での2007年改正事務処理要領Ⅲの第7－6号様式　2008/04/07
        '５（２）欄　２００円
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku1A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku1A
        ' On lines that have them, only the A, B and C amounts carry a Kbn flag. The D total on
        ' each of those lines is copied from the X column with no flag copied alongside it.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku1AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku1AKbn
        ' Each right-hand side is read through the source row's typed property. With default typed
        ' DataSet getters, a DBNull in a source column throws at that read instead of copying a
        ' null across, so the target receives nothing from that column onward.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku1B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku1B
        ' The flag moves across exactly as stored, with no mapping or default applied. A source
        ' 1BKbn of False stays False in the target, and True stays True.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku1BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku1BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku1C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku1C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku1CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku1CKbn
        '5D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku1D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku1X
        '１２ 価格（取引金額）5A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku2A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku2A
        '１２ 価格（取引金額）5B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku2B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku2B
        '１２ 価格（取引金額）5C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku2C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku2C
        '１２ 価格（取引金額）5D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku2D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku2X
        '所在地（予定価格）5A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku3A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku3A
        '所在地（予定価格）5B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku3B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku3B
        '所在地（予定価格）5C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku3C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku3C
        '所在地（予定価格）5D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku3D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku3X
        '土地等（上記の×持分）5A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku4A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku4A
        '土地等（上記の×持分）5B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku4B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku4B
        '土地等（上記の×持分）5C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku4C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku4C
        '土地等（上記の×持分）5D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku4D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku4X
        '配分額など5A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku5A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku5A
        '配分額など5B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku5B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku5B
        '配分額など5C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku5C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku5C
        '配分額など5D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku5D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku5X

        '印紙税額（①・＊）
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku6A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku6A
        ' Each Kbn travels with its own amount, so A's flag is copied from A and never from B or
        ' C. When adding a column, keep each flag paired with its own amount.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku6AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku6AKbn
        '印紙税額（②・＊）
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku6B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku6B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku6BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku6BKbn
        '印紙税額（③・＊）
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku6C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku6C
        ' After the C flag, 6D is filled from 6X. The D total is copied as stored, not recomputed
        ' from 6A, 6B and 6C. If the source holds 6A = 100, 6B = 200, 6C = 0 and 6X = 350, the
        ' target's 6D becomes 350, not 300.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku6CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku6CKbn
        '総額（①～③の計）
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku6D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku6X

        '官公署に提出するもの等 1の額のうち非課税となるもの（④・＊） ５（１）７A(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku7A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku7A
        '官公署に提出するもの等 1の額のうち非課税となるもの（④・＊） ５（１）７B(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku7B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku7B
        '官公署に提出するもの等 1の額のうち非課税となるもの（④・＊） ５（１）７C(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku7C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku7C
        '官公署に提出するもの等 1の額のうち非課税となるもの（④・＊） ５（１）7D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku7D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku7X
        '" ７Ｄ割合
        shz6ShuFhyo5_2KaniRow.SetFhyo5_2Kingaku7DWariaiNull()
        shz6ShuFhyo5_2KaniRow.Fhyo5_2Kingaku7DWariaiKbn = False

        '連結納税 1の額のうち非課税となるもの（⑤・＊）非課税所得対応額 ５（２）８A(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku8A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku8A
        '" ８Ｂ
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku8B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku8B
        '" ８Ｃ
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku8C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku8C
        '" ８Ｄ
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku8D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku8X
        '" ８Ｄ 割合
        shz6ShuFhyo5_2KaniRow.SetFhyo5_2Kingaku8DWariaiNull()
        ' As with 7D, the 8D ratio is cleared here rather than copied. The target never inherits a
        ' ratio from the source row, and no value for it is computed anywhere in this method.
        shz6ShuFhyo5_2KaniRow.Fhyo5_2Kingaku8DWariaiKbn = False

        '非課税取引 1の額のうち非課税となるもの（⑥・＊） ５（３）９A(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku9A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku9A
        '非課税取引 1の額のうち非課税となるもの（⑥・＊） ５（３）９B(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku9B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku9B
        '非課税取引 1の額のうち非課税となるもの（⑥・＊） ５（３）９C(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku9C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku9C
        '非課税取引 1の額のうち非課税となるもの（⑥・＊） ５（３）９D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku9D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku9X
        '" ９ＤW割合
        shz6ShuFhyo5_2KaniRow.SetFhyo5_2Kingaku9DWariaiNull()
        ' The ratio flag columns are named without the leading N that the amount columns carry, so
        ' a search for NFhyo5_2Kingaku9DWariaiKbn will not find this column.
        shz6ShuFhyo5_2KaniRow.Fhyo5_2Kingaku9DWariaiKbn = False

        '及び③の額の計(④+⑤+⑥)(5C)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku10A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku10A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku10B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku10B
        ' The C amount is assigned straight from the source's C, following the same direct A-to-A,
        ' B-to-B, C-to-C mapping used on every line.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku10C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku10C
        ' 10D is taken from 10X under the same X-to-D rule as every earlier line. A source 10X of
        ' 0 gives a target 10D of 0, not a null.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku10D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku10X
        '" １０D W割合(null,false)
        shz6ShuFhyo5_2KaniRow.SetFhyo5_2Kingaku10DWariaiNull()
        shz6ShuFhyo5_2KaniRow.Fhyo5_2Kingaku10DWariaiKbn = False

        '控除対象外消費額(⑧) ５（４）１１A(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku11A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku11A
        '控除対象外消費額(⑧) ５（４）１１B(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku11B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku11B
        '控除対象外消費額(⑧) ５（４）１１C(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku11C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku11C
        '控除対象外消費額(⑧) ５（４）１１D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku11D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku11X
        '" １１ＤW割合(null,false)
        shz6ShuFhyo5_2KaniRow.SetFhyo5_2Kingaku11DWariaiNull()
        ' The 11D ratio gets the same reset, leaving the value DBNull and the flag False. That
        ' state holds after the call no matter what the source row contains.
        shz6ShuFhyo5_2KaniRow.Fhyo5_2Kingaku11DWariaiKbn = False

        '及び③の額のうち非課税となるもの（⑩）[合計額] ５（４）１２A(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku12A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku12A
        '及び③の額のうち非課税となるもの（⑩）[合計額] ５（４）１２B(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku12B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku12B
        '及び③の額のうち非課税となるもの（⑩）[合計額] ５（４）１２C(外書)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku12C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku12C
        '及び③の額のうち非課税となるもの（⑩）[合計額] ５（４）１２D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku12D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku12X
        '" １２ＤW割合(null,false)
        shz6ShuFhyo5_2KaniRow.SetFhyo5_2Kingaku12DWariaiNull()
        shz6ShuFhyo5_2KaniRow.Fhyo5_2Kingaku12DWariaiKbn = False

        '及び③の額のうち非課税となるもの（⑪）
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku13A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku13A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku13B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku13B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku13C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku13C
        ' 13D comes from 13X, so the target's D for this line equals the source's X value, with no
        ' rounding or adjustment.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku13D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku13X

        '消費税額(⑭)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku14A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku14A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku14AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku14AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku14B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku14B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku14BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku14BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku14C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku14C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku14CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku14CKbn
        ' If the source holds 14A = 300 with 14AKbn = True, the target ends with 14A = 300 and
        ' 14AKbn = True. Here 14D takes whatever the source's 14X held, and no flag is set for it.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku14D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku14X

        '地方消費税額(⑮・㉒・⑩に対応する消費税額) ５（５）１５A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku15A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku15A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku15AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku15AKbn
        '地方消費税額(⑮・㉒・⑩に対応する消費税額) ５（５）１５B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku15B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku15B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku15BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku15BKbn
        '地方消費税額(⑮・㉒・⑩に対応する消費税額) ５（５）１５C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku15C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku15C
        ' After the C flag, 15D again takes the X value. A flag written on 15C does not affect 15D
        ' in the target.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku15CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku15CKbn
        '地方消費税額(⑮・㉒・⑩に対応する消費税額) ５（５）１５D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku15D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku15X

        '控除税額等(1)(⑰) ５（６）１６A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku16A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku16A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku16AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku16AKbn
        '控除税額等(1)(⑰) ５（６）１６B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku16B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku16B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku16BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku16BKbn
        '控除税額等(1)(⑰) ５（６）１６C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku16C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku16C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku16CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku16CKbn
        '控除税額等(1)(⑰) ５（６）１６D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku16D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku16X

        '控除税額等(2)(⑲)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku17A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku17A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku17AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku17AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku17B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku17B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku17BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku17BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku17C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku17C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku17CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku17CKbn
        ' 17D is taken from the source's 17X and not from any sum of 17A to 17C.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku17D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku17X

        '控除還付税額(⑳)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku18A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku18A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku18AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku18AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku18B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku18B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku18BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku18BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku18C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku18C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku18CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku18CKbn
        ' 18D takes 18X unchanged. A negative value in the source's 18X is carried into the
        ' target's 18D as is, since nothing here clamps signs.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku18D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku18X

        '地方消費税の控除税額(21)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku19A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku19A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku19AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku19AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku19B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku19B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku19BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku19BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku19C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku19C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku19CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku19CKbn
        ' 19D comes from 19X. A source 19X of 1200 yields a target 19D of 1200.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku19D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku19X

        '差引税額(21-22)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku20A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku20A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku20AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku20AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku20B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku20B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku20BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku20BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku20C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku20C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku20CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku20CKbn
        ' 20D is filled from 20X, not derived from any of the other lines copied above.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku20D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku20X

        '差引地方消費税の課税標準となる額(㉓）
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21AMinashi = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21AMinashi
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21A
        ' The A flag is assigned after both the Minashi value and the amount for A, completing A's
        ' group of three before B starts.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21AKbn
        ' Assigning B's Minashi from the source's B keeps each column's three values taken from
        ' the same column of the source.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21BMinashi = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21BMinashi
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21BKbn
        ' C's Minashi is written before C's amount, matching the order used for A and B.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21CMinashi = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21CMinashi
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21CKbn
        ' D's Minashi comes from the source's XMinashi, which follows the X-to-D rule. Like the
        ' other D totals here, D gets no flag.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21DMinashi = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21XMinashi
        ' 21D completes the line with the second D-side value taken from an X-named source column.
        ' The first one is the Minashi value written just above.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku21D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku21X

        '地方消費税額(㉔・㉕・⑩に対応する消費税額) ５（５）２２A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku22A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku22A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku22AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku22AKbn
        '地方消費税額(㉔・㉕・⑩に対応する消費税額) ５（５）２２B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku22B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku22B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku22BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku22BKbn
        '地方消費税額(㉔・㉕・⑩に対応する消費税額) ５（５）２２C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku22C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku22C
        ' The C flag is copied after 22C. The next assignment then fills 22D from 22X with no
        ' flag.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku22CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku22CKbn
        '地方消費税額(㉔・㉕・⑩に対応する消費税額) ５（５）２２D
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku22D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku22X

        '差引地方消費税額(㉓-㉔)
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku23A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku23A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku23AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku23AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku23B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku23B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku23BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku23BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku23C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku23C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku23CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku23CKbn
        ' 23D takes 23X. If the source's 23X is 0 while 23A to 23C are not, the target reproduces
        ' that same mismatch.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku23D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku23X

        '第28号様式（2007年増税対応）
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku24A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku24A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku24AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku24AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku24B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku24B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku24BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku24BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku24C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku24C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku24CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku24CKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku24D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku24X

        '差引地方消費税額(㉓-㉔)に係る記載内容
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku25A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku25A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku25AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku25AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku25B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku25B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku25BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku25BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku25C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku25C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku25CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku25CKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku25D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku25X

        '差引地方消費税額(㉓-㉔)(㉖ - 第28号様式のうち該当する税率の金額(第２欄の適用税率ごとに記載される金額)（㉗))
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku26A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku26A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku26AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku26AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku26B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku26B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku26BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku26BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku26C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku26C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku26CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku26CKbn
        ' 26D takes 26X. This is the last line before the unlabeled block from 27 to 36.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku26D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku26X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku27A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku27A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku27AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku27AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku27B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku27B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku27BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku27BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku27C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku27C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku27CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku27CKbn
        ' 27D comes from 27X, as on every numbered line before it.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku27D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku27X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku28A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku28A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku28AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku28AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku28B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku28B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku28BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku28BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku28C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku28C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku28CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku28CKbn
        ' 28D is copied from 28X, not from 28A, 28B or 28C.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku28D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku28X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku29A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku29A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku29AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku29AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku29B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku29B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku29BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku29BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku29C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku29C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku29CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku29CKbn
        ' 29D takes 29X with no flag.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku29D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku29X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku30A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku30A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku30AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku30AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku30B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku30B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku30BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku30BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku30C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku30C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku30CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku30CKbn
        ' 30D comes from 30X.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku30D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku30X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku31A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku31A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku31AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku31AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku31B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku31B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku31BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku31BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku31C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku31C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku31CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku31CKbn
        ' 31D is filled from 31X.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku31D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku31X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku32A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku32A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku32AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku32AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku32B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku32B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku32BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku32BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku32C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku32C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku32CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku32CKbn
        ' 32D takes 32X, following the X-to-D rule.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku32D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku32X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku33A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku33A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku33AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku33AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku33B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku33B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku33BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku33BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku33C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku33C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku33CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku33CKbn
        ' 33D comes from 33X.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku33D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku33X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku34A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku34A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku34AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku34AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku34B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku34B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku34BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku34BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku34C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku34C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku34CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku34CKbn
        ' 34D is filled from 34X with no flag.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku34D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku34X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku35A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku35A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku35AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku35AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku35B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku35B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku35BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku35BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku35C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku35C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku35CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku35CKbn
        ' 35D takes 35X.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku35D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku35X

        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku36A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku36A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku36AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku36AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku36B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku36B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku36BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku36BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku36C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku36C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku36CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku36CKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku36D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku36X


        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37A = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37AKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku37A = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku37A
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku37AKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku37AKbn
        ' B repeats A's four-step order, with every value read from the source's B columns.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37B = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku37B = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku37B
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku37BKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku37BKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37C = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37CKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku37C = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku37C
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku37CKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku37CKbn
        ' Keisanshiki37D is filled from Keisanshiki37X, applying to the Keisanshiki columns the
        ' same X-to-D rule used for the amounts.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37D = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37X
        ' This is the only place in the method where a D-side flag is copied from an X-side flag.
        ' Every other D total gets no copied flag.
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Keisanshiki37DKbn = shz10PerFhyo5_2KaniRow.NFhyo5_2Keisanshiki37XKbn
        shz6ShuFhyo5_2KaniRow.NFhyo5_2Kingaku37D = shz10PerFhyo5_2KaniRow.NFhyo5_2Kingaku37X
        ' The 37D amount flag is set to the constant False rather than copied, so it is False
        ' after every call regardless of the source row. Its name lacks the leading N. This is the
        ' final write of the method.
        shz6ShuFhyo5_2KaniRow.Fhyo5_2Kingaku37DKbn = False

        '***********************************************************************************************************'
        '課税標準額 ここまで *******************************************************
        '***********************************************************************************************************'
    End Sub

#End Region

End Class
