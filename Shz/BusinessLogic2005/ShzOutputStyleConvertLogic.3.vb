Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 国税連帳票出力用スタイルへの変換(SysAdmin用)を提供するロジッククラス
''' </summary>
Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase


#Region " フィールド "

#End Region

#Region " 個別メソッド "


#Region " Set8PerFuhyo22DataFrom8PerFuhyo2 "
    ''' <summary>
    ''' 課税取引計算情報から8%国税申告書別表２－２（一般用）データへコピーする
    ''' </summary>
    ''' <param name="userContext">書き込み処理中のコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub Set8PerFuhyo22DataFrom8PerFuhyo2(ByVal userContext As UserContextData)

        Dim setFhyo22Row As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow

        '----------------------------------------
        ' 移送元データの定義
        '----------------------------------------
        Dim fhyo2 As Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow '移送元別表２

        '移送先クリア
        Clear8PerFuhyo1Data(userContext)

        ' Only the first row of each table is used, and an empty table makes the indexer
        ' throw. The clear above runs before these rows are filled, so nothing it resets can
        ' undo the copy below.
        fhyo2 = Me.dataResultDs.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)
        setFhyo22Row = Me.dataResultDs.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0)

        '８％第２表２(Phase2 002)
        setFhyo22Row.NJimushoID = fhyo2.NJimushoID
        ' Both ID columns are copied along with the amounts so that the form 2-2 row carries
        ' the same keys as its source row.
        setFhyo22Row.NNaibuID = fhyo2.NNaibuID
        setFhyo22Row.SetFhyo2_2Kingaku1ANull()
        ' The A and B flags are set to False rather than null, so a flag left from an earlier
        ' state does not carry over into the printed form.
        setFhyo22Row.Fhyo2_2Kingaku1AKbn = False
        setFhyo22Row.SetFhyo2_2Kingaku1BNull()
        setFhyo22Row.Fhyo2_2Kingaku1BKbn = False
        ' The flag goes into the same C column pair as its amount. This lets
        ' Set8PerFuhyo2DataFrom8PerFuhyo22 restore both values from 1C and 1CKbn.
        setFhyo22Row.NFhyo2_2Kingaku1C = fhyo2.NFhyo2Kingaku1
        setFhyo22Row.NFhyo2_2Kingaku1CKbn = fhyo2.NFhyo2Kingaku1Kbn
        setFhyo22Row.SetFhyo2_2Kingaku1DNull()
        setFhyo22Row.NFhyo2_2Kingaku2D = fhyo2.NFhyo2Kingaku2
        setFhyo22Row.NFhyo2_2Kingaku3D = fhyo2.NFhyo2Kingaku3
        setFhyo22Row.NFhyo2_2Kingaku4D = fhyo2.NFhyo2Kingaku4
        setFhyo22Row.NFhyo2_2Kingaku5D = fhyo2.NFhyo2Kingaku5
        setFhyo22Row.NFhyo2_2Kingaku6D = fhyo2.NFhyo2Kingaku6
        setFhyo22Row.NFhyo2_2Kingaku7D = fhyo2.NFhyo2Kingaku7
        ' The taxable sales rate and its flag are copied as a pair with no column suffix. Both
        ' reverse methods read them back from these same two fields.
        setFhyo22Row.NKazeiUriageRate = fhyo2.NKazeiUriageRate
        setFhyo22Row.NKazeiUriageRateKbn = fhyo2.NKazeiUriageRateKbn
        '８％第２表２(Phase2 004 Start)
        setFhyo22Row.SetFhyo2_2Kingaku8ANull()
        setFhyo22Row.Fhyo2_2Kingaku8AKbn = False
        setFhyo22Row.SetFhyo2_2Kingaku8BNull()
        setFhyo22Row.Fhyo2_2Kingaku8BKbn = False
        setFhyo22Row.NFhyo2_2Kingaku8C = fhyo2.NFhyo2Kingaku8
        setFhyo22Row.NFhyo2_2Kingaku8CKbn = fhyo2.NFhyo2Kingaku8Kbn
        setFhyo22Row.SetFhyo2_2Kingaku8DNull()
        setFhyo22Row.SetFhyo2_2Kingaku9ANull()
        setFhyo22Row.Fhyo2_2Kingaku9AKbn = False
        setFhyo22Row.SetFhyo2_2Kingaku9BNull()
        setFhyo22Row.Fhyo2_2Kingaku9BKbn = False
        setFhyo22Row.NFhyo2_2Kingaku9C = fhyo2.NFhyo2Kingaku9
        setFhyo22Row.NFhyo2_2Kingaku9CKbn = fhyo2.NFhyo2Kingaku9Kbn
        setFhyo22Row.SetFhyo2_2Kingaku9DNull()
        setFhyo22Row.SetFhyo2_2Kingaku10ANull()
        setFhyo22Row.SetFhyo2_2Kingaku10BNull()
        setFhyo22Row.NFhyo2_2Kingaku10C = fhyo2.NFhyo2Kingaku10
        setFhyo22Row.SetFhyo2_2Kingaku10DNull()
        setFhyo22Row.SetFhyo2_2Kingaku11ANull()
        setFhyo22Row.SetFhyo2_2Kingaku11BNull()
        setFhyo22Row.NFhyo2_2Kingaku11C = fhyo2.NFhyo2Kingaku11
        setFhyo22Row.SetFhyo2_2Kingaku11DNull()
        setFhyo22Row.SetFhyo2_2Kingaku12ANull()
        setFhyo22Row.SetFhyo2_2Kingaku12BNull()
        setFhyo22Row.NFhyo2_2Kingaku12C = fhyo2.NFhyo2Kingaku12
        setFhyo22Row.SetFhyo2_2Kingaku12DNull()
        setFhyo22Row.SetFhyo2_2Kingaku13ANull()
        setFhyo22Row.SetFhyo2_2Kingaku13BNull()
        setFhyo22Row.NFhyo2_2Kingaku13C = fhyo2.NFhyo2Kingaku13
        setFhyo22Row.SetFhyo2_2Kingaku13DNull()
        setFhyo22Row.SetFhyo2_2Kingaku14ANull()
        setFhyo22Row.SetFhyo2_2Kingaku14BNull()
        setFhyo22Row.NFhyo2_2Kingaku14C = fhyo2.NFhyo2Kingaku14
        setFhyo22Row.SetFhyo2_2Kingaku14DNull()
        setFhyo22Row.SetFhyo2_2Kingaku15ANull()
        setFhyo22Row.SetFhyo2_2Kingaku15BNull()
        setFhyo22Row.NFhyo2_2Kingaku15C = fhyo2.NFhyo2Kingaku15
        setFhyo22Row.SetFhyo2_2Kingaku15DNull()
        setFhyo22Row.SetFhyo2_2Kingaku16ANull()
        setFhyo22Row.SetFhyo2_2Kingaku16BNull()
        setFhyo22Row.NFhyo2_2Kingaku16C = fhyo2.NFhyo2Kingaku16
        setFhyo22Row.SetFhyo2_2Kingaku16DNull()
        setFhyo22Row.SetFhyo2_2Kingaku17ANull()
        setFhyo22Row.SetFhyo2_2Kingaku17BNull()
        setFhyo22Row.NFhyo2_2Kingaku17C = fhyo2.NFhyo2Kingaku17
        setFhyo22Row.SetFhyo2_2Kingaku17DNull()
        setFhyo22Row.SetFhyo2_2Kingaku18ANull()
        setFhyo22Row.SetFhyo2_2Kingaku18BNull()
        setFhyo22Row.NFhyo2_2Kingaku18C = fhyo2.NFhyo2Kingaku18
        setFhyo22Row.SetFhyo2_2Kingaku18DNull()
        setFhyo22Row.SetFhyo2_2Kingaku19ANull()
        setFhyo22Row.SetFhyo2_2Kingaku19BNull()
        setFhyo22Row.NFhyo2_2Kingaku19C = fhyo2.NFhyo2Kingaku19
        setFhyo22Row.SetFhyo2_2Kingaku19DNull()
        setFhyo22Row.SetFhyo2_2Kingaku20ANull()
        setFhyo22Row.Fhyo2_2Kingaku20AKbn = False
        setFhyo22Row.SetFhyo2_2Kingaku20BNull()
        setFhyo22Row.Fhyo2_2Kingaku20BKbn = False
        setFhyo22Row.NFhyo2_2Kingaku20C = fhyo2.NFhyo2Kingaku20
        setFhyo22Row.NFhyo2_2Kingaku20CKbn = fhyo2.NFhyo2Kingaku20Kbn
        setFhyo22Row.SetFhyo2_2Kingaku20DNull()
        setFhyo22Row.SetFhyo2_2Kingaku21ANull()
        setFhyo22Row.Fhyo2_2Kingaku21AKbn = False
        setFhyo22Row.SetFhyo2_2Kingaku21BNull()
        setFhyo22Row.Fhyo2_2Kingaku21BKbn = False
        setFhyo22Row.NFhyo2_2Kingaku21C = fhyo2.NFhyo2Kingaku21
        setFhyo22Row.NFhyo2_2Kingaku21CKbn = fhyo2.NFhyo2Kingaku21Kbn
        setFhyo22Row.SetFhyo2_2Kingaku21DNull()
        setFhyo22Row.SetFhyo2_2Kingaku22ANull()
        setFhyo22Row.SetFhyo2_2Kingaku22BNull()
        setFhyo22Row.NFhyo2_2Kingaku22C = fhyo2.NFhyo2Kingaku22
        setFhyo22Row.SetFhyo2_2Kingaku22DNull()

    End Sub
#End Region

#Region " SetFuhyo2DataFrom8PerFuhyo22 "
    ''' <summary>
    ''' 8%国税申告書別表２－２（一般用）から課税取引計算情報へコピーする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFuhyo2DataFrom8PerFuhyo22()
        '----------------------------------------
        ' 移送元データの定義
        '----------------------------------------
        Dim setFhyo22Row As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow '移送元別表２－２

        '----------------------------------------
        ' 移送先データの定義
        '----------------------------------------
        Dim getFhyo2Row As ShzFhyo2IppanData.T_ShzFhyo2IppanRow '移送先別表２

        ' The target here is ShzFhyo2Ippan, not the Shz8perFhyo2Ippan row that
        ' Set8PerFuhyo2DataFrom8PerFuhyo22 writes. Its row is not cleared first, so any column
        ' not assigned below keeps its earlier value.
        getFhyo2Row = Me.dataResultDs.ShzFhyo2Ippan.T_ShzFhyo2Ippan(0)
        ' Both rows are index 0 of their tables. An empty table makes the indexer throw before any
        ' column is written.
        setFhyo22Row = Me.dataResultDs.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0)

        '課税取引計算(Phase2 002)
        getFhyo2Row.NJimushoID = setFhyo22Row.NJimushoID
        ' The IDs are copied along with the amounts, so the target row takes the keys of the form
        ' 2-2 row it is filled from.
        getFhyo2Row.NNaibuID = setFhyo22Row.NNaibuID
        getFhyo2Row.NFhyo2Kingaku1 = setFhyo22Row.NFhyo2_2Kingaku1B
        getFhyo2Row.NFhyo2Kingaku1Kbn = setFhyo22Row.NFhyo2_2Kingaku1BKbn
        getFhyo2Row.NFhyo2Kingaku2 = setFhyo22Row.NFhyo2_2Kingaku2D
        getFhyo2Row.NFhyo2Kingaku3 = setFhyo22Row.NFhyo2_2Kingaku3D
        getFhyo2Row.NFhyo2Kingaku4 = setFhyo22Row.NFhyo2_2Kingaku4D
        getFhyo2Row.NFhyo2Kingaku5 = setFhyo22Row.NFhyo2_2Kingaku5D
        getFhyo2Row.NFhyo2Kingaku6 = setFhyo22Row.NFhyo2_2Kingaku6D
        getFhyo2Row.NFhyo2Kingaku7 = setFhyo22Row.NFhyo2_2Kingaku7D
        ' The same two rate fields feed both calculation sheets, whichever reverse method runs.
        getFhyo2Row.NKazeiUriageRate = setFhyo22Row.NKazeiUriageRate
        getFhyo2Row.NKazeiUriageRateKbn = setFhyo22Row.NKazeiUriageRateKbn
        'Phase2 004 Start
        getFhyo2Row.NFhyo2Kingaku8 = setFhyo22Row.NFhyo2_2Kingaku8B
        getFhyo2Row.NFhyo2Kingaku8Kbn = setFhyo22Row.NFhyo2_2Kingaku8BKbn
        getFhyo2Row.NFhyo2Kingaku9 = setFhyo22Row.NFhyo2_2Kingaku9B
        getFhyo2Row.NFhyo2Kingaku9Kbn = setFhyo22Row.NFhyo2_2Kingaku9BKbn
        getFhyo2Row.NFhyo2Kingaku10 = setFhyo22Row.NFhyo2_2Kingaku10B
        getFhyo2Row.NFhyo2Kingaku11 = setFhyo22Row.NFhyo2_2Kingaku11B
        getFhyo2Row.NFhyo2Kingaku12 = setFhyo22Row.NFhyo2_2Kingaku12B
        getFhyo2Row.NFhyo2Kingaku13 = setFhyo22Row.NFhyo2_2Kingaku13B
        getFhyo2Row.NFhyo2Kingaku14 = setFhyo22Row.NFhyo2_2Kingaku14B
        getFhyo2Row.NFhyo2Kingaku15 = setFhyo22Row.NFhyo2_2Kingaku15B
        getFhyo2Row.NFhyo2Kingaku16 = setFhyo22Row.NFhyo2_2Kingaku16B
        getFhyo2Row.NFhyo2Kingaku17 = setFhyo22Row.NFhyo2_2Kingaku17B
        getFhyo2Row.NFhyo2Kingaku18 = setFhyo22Row.NFhyo2_2Kingaku18B
        getFhyo2Row.NFhyo2Kingaku19 = setFhyo22Row.NFhyo2_2Kingaku19B
        getFhyo2Row.NFhyo2Kingaku20 = setFhyo22Row.NFhyo2_2Kingaku20B
        getFhyo2Row.NFhyo2Kingaku20Kbn = setFhyo22Row.NFhyo2_2Kingaku20BKbn
        getFhyo2Row.NFhyo2Kingaku21 = setFhyo22Row.NFhyo2_2Kingaku21B
        getFhyo2Row.NFhyo2Kingaku21Kbn = setFhyo22Row.NFhyo2_2Kingaku21BKbn
        getFhyo2Row.NFhyo2Kingaku22 = setFhyo22Row.NFhyo2_2Kingaku22B
    End Sub
#End Region

#Region " Set8PerFuhyo2DataFrom8PerFuhyo22 "
    ''' <summary>
    ''' 8%国税申告書別表２(一般用)へコピーする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Set8PerFuhyo2DataFrom8PerFuhyo22()
        '----------------------------------------
        ' 移送元データの定義
        '----------------------------------------
        Dim setFhyo22Row As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow '移送元別表２－２

        '----------------------------------------
        ' 移送先データの定義
        '----------------------------------------
        Dim getFhyo2Row As Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow '移送先別表２

        ' This is the inverse of Set8PerFuhyo22DataFrom8PerFuhyo2: it reads the same C and D
        ' columns and the same set of Kbn flags. A value written there and read back here
        ' returns unchanged.
        getFhyo2Row = Me.dataResultDs.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)
        ' Both tables are read at index 0, so the method works on one row pair and throws if
        ' either table is empty.
        setFhyo22Row = Me.dataResultDs.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0)

        '課税取引計算(Phase2 002)
        getFhyo2Row.NJimushoID = setFhyo22Row.NJimushoID
        ' Unlike the forward method, no clear step runs first. Only the target columns assigned
        ' below change.
        getFhyo2Row.NNaibuID = setFhyo22Row.NNaibuID
        ' Reading C here rather than B decides which calculation sheet a form 2-2 value lands
        ' in. B feeds ShzFhyo2Ippan, and C feeds Shz8perFhyo2Ippan.
        getFhyo2Row.NFhyo2Kingaku1 = setFhyo22Row.NFhyo2_2Kingaku1C
        getFhyo2Row.NFhyo2Kingaku1Kbn = setFhyo22Row.NFhyo2_2Kingaku1CKbn
        getFhyo2Row.NFhyo2Kingaku2 = setFhyo22Row.NFhyo2_2Kingaku2D
        getFhyo2Row.NFhyo2Kingaku3 = setFhyo22Row.NFhyo2_2Kingaku3D
        getFhyo2Row.NFhyo2Kingaku4 = setFhyo22Row.NFhyo2_2Kingaku4D
        getFhyo2Row.NFhyo2Kingaku5 = setFhyo22Row.NFhyo2_2Kingaku5D
        getFhyo2Row.NFhyo2Kingaku6 = setFhyo22Row.NFhyo2_2Kingaku6D
        getFhyo2Row.NFhyo2Kingaku7 = setFhyo22Row.NFhyo2_2Kingaku7D
        ' Neither direction transforms the rate. For example, a rate of 80 copied forward into
        ' NKazeiUriageRate comes back here as 80.
        getFhyo2Row.NKazeiUriageRate = setFhyo22Row.NKazeiUriageRate
        getFhyo2Row.NKazeiUriageRateKbn = setFhyo22Row.NKazeiUriageRateKbn
        getFhyo2Row.NFhyo2Kingaku8 = setFhyo22Row.NFhyo2_2Kingaku8C
        getFhyo2Row.NFhyo2Kingaku8Kbn = setFhyo22Row.NFhyo2_2Kingaku8CKbn
        getFhyo2Row.NFhyo2Kingaku9 = setFhyo22Row.NFhyo2_2Kingaku9C
        getFhyo2Row.NFhyo2Kingaku9Kbn = setFhyo22Row.NFhyo2_2Kingaku9CKbn
        getFhyo2Row.NFhyo2Kingaku10 = setFhyo22Row.NFhyo2_2Kingaku10C
        getFhyo2Row.NFhyo2Kingaku11 = setFhyo22Row.NFhyo2_2Kingaku11C
        getFhyo2Row.NFhyo2Kingaku12 = setFhyo22Row.NFhyo2_2Kingaku12C
        getFhyo2Row.NFhyo2Kingaku13 = setFhyo22Row.NFhyo2_2Kingaku13C
        getFhyo2Row.NFhyo2Kingaku14 = setFhyo22Row.NFhyo2_2Kingaku14C
        getFhyo2Row.NFhyo2Kingaku15 = setFhyo22Row.NFhyo2_2Kingaku15C
        getFhyo2Row.NFhyo2Kingaku16 = setFhyo22Row.NFhyo2_2Kingaku16C
        getFhyo2Row.NFhyo2Kingaku17 = setFhyo22Row.NFhyo2_2Kingaku17C
        getFhyo2Row.NFhyo2Kingaku18 = setFhyo22Row.NFhyo2_2Kingaku18C
        getFhyo2Row.NFhyo2Kingaku19 = setFhyo22Row.NFhyo2_2Kingaku19C
        getFhyo2Row.NFhyo2Kingaku20 = setFhyo22Row.NFhyo2_2Kingaku20C
        getFhyo2Row.NFhyo2Kingaku20Kbn = setFhyo22Row.NFhyo2_2Kingaku20CKbn
        getFhyo2Row.NFhyo2Kingaku21 = setFhyo22Row.NFhyo2_2Kingaku21C
        getFhyo2Row.NFhyo2Kingaku21Kbn = setFhyo22Row.NFhyo2_2Kingaku21CKbn
        getFhyo2Row.NFhyo2Kingaku22 = setFhyo22Row.NFhyo2_2Kingaku22C
    End Sub
#End Region

#End Region

End Class 'ShzOutputStyleConvertLogic
