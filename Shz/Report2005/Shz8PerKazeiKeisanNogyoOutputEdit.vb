' Fills the CorShz8PerKazeiKeisanNogyo report form with a name header, an era and year header, and
' money cells read from the first row of one merged data table. OutputEdit opens the form, picks
' layers by report kind, runs PositionSetting and then EditDataSet, and closes the form in a
' Finally block. EditDataSet hands most items to SetReportMoneyTextA2E or SetReportMoneyTextAnC2E.
' Those helpers turn a base name into suffixed names that serve both as row columns and as report
' objects. Every amount then goes through the two SetReportMoneyText overloads, which decide
' whether a zero prints as 0 or is left blank.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data.Common
Imports Jalnorex.Ixvorio.Framework.Library

Public Class Shz8PerKazeiKeisanNogyoOutputEdit
    Inherits EditBase

    ''' <summary>オーバーライド</summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    Public Overrides Sub OutputEdit(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase _
     , ByVal info As OutputInfoItem)

        '帳票様式を開く
        report.FormOpen("CorShz8PerKazeiKeisanNogyo", False)

        ' The Finally makes sure FormClose runs even when layer selection, positioning or data
        ' filling throws.
        Try
            ' The report kind picks the visible layers: ProdjectB gives A,B, ProdjectC adds E, and
            ' ProdjectD adds F. Any other kind makes no LayerSet call, so the form keeps the
            ' layers it was opened with.
            Select Case info.ReportSyurui
                Case ReportSyurui.ProdjectB
                    report.LayerSet("A,B")
                Case ReportSyurui.ProdjectC
                    report.LayerSet("A,B,E")
                Case ReportSyurui.ProdjectD
                    report.LayerSet("A,B,F")
            End Select
            '位置設定
            PositionSetting(report, info)
            ' Data is written last, after the layers and positions for this kind are set.
            EditDataSet(report, info)
        Finally
            'フォームクローズ
            report.FormClose()
        End Try
    End Sub

    ''' <summary>データセットに値を設定する</summary>
    ''' <param name="report">帳票スクリプト インスタンス</param>
    ''' <param name="info">情報</param>
    ''' <remarks>Editクラスに対する処理</remarks>
    Private Sub EditDataSet(ByVal report As Jalnorex.Ixvorio.Framework.Report.Engine.EngineBase, ByVal info As Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoItem)
        '台帳データセット作成
        Using wkDataSet As New Shz.Data2005.Shz8perNogyoKazeiData

            'テーブルリスト(Indexはdatasetとリンクされたもの)
            '台帳データを設定する(Indexはdatasetとリンクされたもの)
            '付表一："table"
            wkDataSet.Merge(info.Data.Tables(wkDataSet.T_Shz8perNogyoKazei.TableName))

            Dim nogyoKazei As Shz.Data2005.Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow
            ' Only row 0 is read, so the merged table must hold at least one row or this index
            ' throws.
            nogyoKazei = wkDataSet.T_Shz8perNogyoKazei(0)

            ' Both header texts come from ShzReportCommon reading the whole info.Data set, not the
            ' merged row.
            report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))
            ' The era and year text also depends on the inherited UserContext, which is passed in
            ' with the data.
            Dim wkJapaneseEra As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
            report.Text("Era", wkJapaneseEra.Era)
            report.Text("Nenbun", wkJapaneseEra.YearString)

            '1
            SetReportMoneyTextA2E(report, "NogyoKazei1", nogyoKazei)
            '2(22)
            SetReportMoneyTextAnC2E(report, "NogyoKazei2Kaji", nogyoKazei)
            '(23)
            SetReportMoneyTextA2E(report, "NogyoKazei2Jigyo", nogyoKazei)
            '(3)
            SetReportMoneyTextA2E(report, "NogyoKazei3", nogyoKazei)
            ''(24)～(26)
            SetReportMoneyText(report, "NogyoKazeiMiseiC", nogyoKazei.NogyoKazeiMiseiC, False)
            ' Single cells like these pass False, which selects the Boolean overload, so a zero
            ' here prints blank whatever other columns hold.
            SetReportMoneyText(report, "NogyoKazeiMiseiD", nogyoKazei.NogyoKazeiMiseiD, False)
            SetReportMoneyText(report, "NogyoKazeiMiseiE", nogyoKazei.NogyoKazeiMiseiE, False)
            '4
            SetReportMoneyTextA2E(report, "NogyoKazei4", nogyoKazei)
            '5
            SetReportMoneyText(report, "NogyoKazei5A", nogyoKazei.NogyoKazei5A, False)
            '(27)
            SetReportMoneyText(report, "NogyoKazei6A", nogyoKazei.NogyoKazei6A, False)
            '(28)
            SetReportMoneyText(report, "NogyoKazei7A", nogyoKazei.NogyoKazei7A, False)
            '(5)
            SetReportMoneyTextA2E(report, "NogyoKazei8", nogyoKazei)
            '(6)
            SetReportMoneyTextA2E(report, "NogyoKazei9", nogyoKazei)
            '(7)
            SetReportMoneyTextA2E(report, "NogyoKazei10", nogyoKazei)
            '(8)
            SetReportMoneyTextA2E(report, "NogyoKazei11", nogyoKazei)
            '(9)
            SetReportMoneyTextA2E(report, "NogyoKazei12", nogyoKazei)
            ''(10)(29)
            SetReportMoneyTextAnC2E(report, "NogyoKazei13", nogyoKazei)
            ''(11)(30)
            SetReportMoneyTextAnC2E(report, "NogyoKazei14", nogyoKazei)
            ''(12)(31)
            SetReportMoneyTextAnC2E(report, "NogyoKazei15", nogyoKazei)
            ''(13)(32)
            SetReportMoneyTextAnC2E(report, "NogyoKazei16", nogyoKazei)
            '(14)
            SetReportMoneyTextA2E(report, "NogyoKazei17", nogyoKazei)
            ''(15)(33)
            SetReportMoneyTextAnC2E(report, "NogyoKazei18", nogyoKazei)
            ''(34)
            SetReportMoneyText(report, "NogyoKazei19A", nogyoKazei.NogyoKazei19A, False)
            ''(35)
            SetReportMoneyText(report, "NogyoKazei19B", nogyoKazei.NogyoKazei19B, False)
            ''(36)
            SetReportMoneyText(report, "NogyoKazei20A", nogyoKazei.NogyoKazei20A, False)
            ''(37)
            SetReportMoneyText(report, "NogyoKazei20B", nogyoKazei.NogyoKazei20B, False)
            ''(17)
            SetReportMoneyTextA2E(report, "NogyoKazei21", nogyoKazei)
            ''(18)
            SetReportMoneyTextA2E(report, "NogyoKazei22", nogyoKazei)
            ''(38)
            SetReportMoneyText(report, "NogyoKazei23A", nogyoKazei.NogyoKazei23A, False)
            ''(39)
            SetReportMoneyText(report, "NogyoKazei23B", nogyoKazei.NogyoKazei23B, False)
            ''(19)
            SetReportMoneyTextA2E(report, "NogyoKazei24", nogyoKazei)
            ''(20)
            SetReportMoneyTextA2E(report, "NogyoKazei25", nogyoKazei)
            ''(40)
            SetReportMoneyText(report, "NogyoKazei26A", nogyoKazei.NogyoKazei26A, False)
            ''(41)
            SetReportMoneyText(report, "NogyoKazei26B", nogyoKazei.NogyoKazei26B, False)
            ''(42)
            report.Text("NogyoKazeiName27", Jalnorex.Ixvorio.Framework.Library.Strings.RemoveSpace(nogyoKazei.NogyoKazeiName27))
            ' The name is printed after Strings.RemoveSpace, and the matching amounts come from
            ' the same base name, for example NogyoKazei27A through NogyoKazei27E.
            SetReportMoneyTextA2E(report, "NogyoKazei27", nogyoKazei)
            ''(43)
            report.Text("NogyoKazeiName28", Jalnorex.Ixvorio.Framework.Library.Strings.RemoveSpace(nogyoKazei.NogyoKazeiName28))
            SetReportMoneyTextA2E(report, "NogyoKazei28", nogyoKazei)
            ''(44)
            report.Text("NogyoKazeiName29", Jalnorex.Ixvorio.Framework.Library.Strings.RemoveSpace(nogyoKazei.NogyoKazeiName29))
            SetReportMoneyTextA2E(report, "NogyoKazei29", nogyoKazei)
            ''(45)
            SetReportMoneyTextA2E(report, "NogyoKazei30", nogyoKazei)
            ''(46)
            SetReportMoneyTextA2E(report, "NogyoKazei31", nogyoKazei)
            ''(47)
            SetReportMoneyText(report, "NogyoKazei32A", nogyoKazei.NogyoKazei32A, False)
            ''(48)
            SetReportMoneyText(report, "NogyoKazei33A", nogyoKazei.NogyoKazei33A, False)
            ''(49)
            SetReportMoneyText(report, "NogyoKazei34A", nogyoKazei.NogyoKazei34A, False)
            ''(50)
            SetReportMoneyText(report, "NogyoKazei35A", nogyoKazei.NogyoKazei35A, False)
            ''(51)
            SetReportMoneyText(report, "NogyoKazei36A", nogyoKazei.NogyoKazei36A, False)

        End Using '台帳データセットの破棄

    End Sub

    ''' <summary>金額の設定</summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <param name="targetObjectName">設定対象帳票オブジェクト名</param>
    ''' <param name="moneyValue">設定する金額データ</param>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, _
                                   ByVal targetObjectName As String, _
                                   ByVal moneyValue As Decimal, _
                                   ByVal isNeedShowZero As Boolean)
        ' Under .NET custom numeric formatting, a pattern made only of # prints nothing for zero,
        ' so a zero cell stays blank by default.
        Dim fromatString As String = "##,###,###,###"
        ' Changing the last digit to 0 makes a zero print as "0". A nonzero value such as 1234567
        ' prints as 1,234,567 with either pattern.
        If isNeedShowZero = True Then
            '0で表示対象
            fromatString = "##,###,###,##0"
        End If

        ' Every money cell in this class ends here, formatted by RSetFormat with width 19 and
        ' False as the last argument.
        report.Text(targetObjectName, Jalnorex.Ixvorio.Framework.Library.Strings.RSetFormat(moneyValue, fromatString, 19, False))
    End Sub

    ''' <summary>金額の設定</summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <param name="targetObjectName">設定対象帳票オブジェクト名</param>
    ''' <param name="moneyValue">設定する金額データ</param>
    ''' <param name="zeroShowConditionColumnValues">0表示に対する条件値(ひとつでも条件値に対して0ではなかった時に表示を行う)</param>
    Private Sub SetReportMoneyText(ByVal report As EngineBase, _
                                   ByVal targetObjectName As String, _
                                   ByVal moneyValue As Decimal, _
                                   ByVal ParamArray zeroShowConditionColumnValues As Decimal())


        Dim formatString As String = String.Empty '0フォーマット
        ' The flag starts True, and only a condition set that is entirely zero turns it off.
        Dim isNeedShowZero As Boolean = True '0を表示するのか

        '条件値すべてが0なら非表示なのでisNeedShowZero=Falseになる
        If zeroShowConditionColumnValues.All(Function(ByVal columnValue As Decimal) columnValue = 0) = True Then
            '条件値すべてが0
            isNeedShowZero = False
        End If

        ' Example: with conditions (0, 500) not all zero, the flag stays True and a zero value
        ' prints "0". With conditions (0, 0) it turns False and the zero prints blank. An empty
        ' ParamArray makes All return True, so a zero would also print blank.
        SetReportMoneyText(report, targetObjectName, moneyValue, isNeedShowZero)
    End Sub

    ''' <summary>金額の設定A~Eまで</summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <param name="targetObjectNameBase">設定対象の帳票テキストボックスのベースの名前</param>
    ''' <param name="kazeitorihiki">テーブル行クラス</param>
    Private Sub SetReportMoneyTextA2E(ByVal report As EngineBase, _
                                      ByVal targetObjectNameBase As String, _
                                      ByVal kazeitorihiki As Shz.Data2005.Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow)
        'オブジェクト名をベースより作成
        Dim targetNameA As String = String.Format("{0}A", targetObjectNameBase)
        ' Each suffixed name is used twice, as the row column to read and as the report object to
        ' write. Every base passed here therefore needs all five columns A to E in the row and all
        ' five objects on the form.
        Dim targetNameB As String = String.Format("{0}B", targetObjectNameBase)
        Dim targetNameC As String = String.Format("{0}C", targetObjectNameBase)
        Dim targetNameD As String = String.Format("{0}D", targetObjectNameBase)
        Dim targetNameE As String = String.Format("{0}E", targetObjectNameBase)

        '金額値をベースよりつくし
        Dim moneyValueA As Decimal = Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameA))
        ' A and B are read first because, besides being printed, they are the zero-show conditions
        ' for C.
        Dim moneyValueB As Decimal = Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameB))

        SetReportMoneyText(report, targetNameA, moneyValueA, False)
        ' A and B print blank when zero. C then prints "0" if A or B is nonzero: A=0, B=300, C=0
        ' prints 0, while A=B=0, C=0 prints blank. D and E print blank on zero regardless.
        SetReportMoneyText(report, targetNameB, moneyValueB, False)

        '値がある場合、0でも表示
        SetReportMoneyText(report, targetNameC, Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameC)), moneyValueA, moneyValueB)
        '値があるのでZeroShowは関係なし
        SetReportMoneyText(report, targetNameD, Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameD)), False)
        '値があるのでZeroShowは関係なし
        SetReportMoneyText(report, targetNameE, Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameE)), False)
    End Sub

    ''' <summary>金額の設定A、C~Eまで</summary>
    ''' <param name="report">帳票オブジェクト</param>
    ''' <param name="targetObjectNameBase">設定対象の帳票テキストボックスのベースの名前</param>
    ''' <param name="kazeitorihiki">テーブル行クラス</param>
    Private Sub SetReportMoneyTextAnC2E(ByVal report As EngineBase, _
                                      ByVal targetObjectNameBase As String, _
                                      ByVal kazeitorihiki As Shz.Data2005.Shz8perNogyoKazeiData.T_Shz8perNogyoKazeiRow)
        'オブジェクト名をベースより作成
        Dim targetNameA As String = String.Format("{0}A", targetObjectNameBase)
        ' Unlike the A2E helper, no B name is built here, so no B column is read and no B object
        ' is written for these bases.
        Dim targetNameC As String = String.Format("{0}C", targetObjectNameBase)
        Dim targetNameD As String = String.Format("{0}D", targetObjectNameBase)
        Dim targetNameE As String = String.Format("{0}E", targetObjectNameBase)

        '金額値をベースよりつくし
        Dim moneyValueA As Decimal = Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameA))
        ' A alone is the condition for C: A=100, C=0 prints "0", while A=0, C=0 prints blank. D
        ' and E print blank on zero regardless.
        SetReportMoneyText(report, targetNameA, moneyValueA, False)
        '値がある場合、0でも表示
        SetReportMoneyText(report, targetNameC, Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameC)), moneyValueA)
        '値があるのでZeroShowは関係なし
        SetReportMoneyText(report, targetNameD, Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameD)), False)
        '値があるのでZeroShowは関係なし
        SetReportMoneyText(report, targetNameE, Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(kazeitorihiki(targetNameE)), False)
    End Sub

End Class
