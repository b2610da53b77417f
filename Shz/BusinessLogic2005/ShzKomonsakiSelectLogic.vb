' Builds the Komonsaki selection data for one user context. GetKomonsakiList fetches the list from
' ShzKomonsakiSelectDac and builds an empty "KomonsakiList" table whose columns come from
' FuncSetItemName. It then passes each entry the user may access to FuncObjDataSetAddRow, which
' adds a table row and collects distinct tax office names and tax category labels into two lists.
' The table must exist before any row is added, because rows come from its NewRow and are filled
' by column name. One result object is passed through each helper and returned, so all output
' builds up in it.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Exceptions.Dac
Imports Jalnorex.Ixvorio.Framework.Exceptions.Business
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

''' <summary>
''' The class keeps no fields, so each call to GetKomonsakiList starts from a new DAC, a new result
''' and a new access controller.
''' </summary>
<ClassVersionAttribute("10.0.0")> _
Public Class ShzKomonsakiSelectLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' BusinessKbn "K" passes True as the third DAC argument and any other value passes False; the
    ''' two Nothing arguments and SubSystemVersion are the same in both branches.
    ''' </summary>
    Public Function GetKomonsakiList(ByVal userContext As UserContextData) As ShzKomonsakiSelectResultData
        Dim dac As New ShzKomonsakiSelectDac
        Dim resultData As ShzKomonsakiSelectResultData
        Dim KomonsakiList() As ShzKomonsakiListData
        Dim ArgObjKmnListData As ShzKomonsakiListData
        Dim KmnAccseLgic As FwkAccessControllerLogic

        '9.0.0 MOD START -2009/03/20
        ' 顧問先リストの値取得
        If (userContext.Komonsaki.BusinessKbn = "K") Then
            '申告時
            KomonsakiList = dac.GetKomonsakiList(userContext.JimushoID, userContext.Komonsaki.FromJigyoNendo, True, Nothing, Nothing, userContext.SubSystemVersion)
        Else
            '履行管理時
            KomonsakiList = dac.GetKomonsakiList(userContext.JimushoID, userContext.Komonsaki.FromJigyoNendo, False, Nothing, Nothing, userContext.SubSystemVersion)
        End If
        '9.0.0 MOD END -2009/03/20

        resultData = New ShzKomonsakiSelectResultData()

        ' バインド用データセット取得

        resultData.PrtObjDataSet = New DataSet()
        ' FuncObjMakeTable returns the same DataSet it is given, so this assignment keeps the
        ' instance created just above, now holding the table.
        resultData.PrtObjDataSet = FuncObjMakeTable(resultData.PrtObjDataSet, "KomonsakiList", _
                                                        FuncSetItemName())
        ' Both lists start empty and only receive values from permitted rows, so an empty or fully
        ' filtered source leaves each list holding just "すべて" after the inserts below.
        resultData.PrtArySctList1 = New ArrayList()
        resultData.PrtArySctList2 = New ArrayList()
        ' アクセスコントローラロジック
        KmnAccseLgic = New FwkAccessControllerLogic()

        ' Permission is checked per NaibuID with the current user's UserID. A rejected entry adds
        ' nothing to the table or to either list, and table rows keep the DAC's order.
        For Each ArgObjKmnListData In KomonsakiList

            ' アクセス可能な内部IDか？
            If KmnAccseLgic.HasKomonsakiPermission(userContext, userContext.User.UserID, ArgObjKmnListData.NaibuID) Then

                ' 行追加
                resultData = FuncObjDataSetAddRow(ArgObjKmnListData, resultData)
            End If
        Next
        ' list１のソート
        resultData.PrtArySctList1.Sort()
        ' The insert comes after the sort so "すべて" stays first. For example, sorted names ["A",
        ' "B"] become ["すべて", "A", "B"].
        resultData.PrtArySctList1.Insert(0, "すべて")
        '//////////
        ' list2のソート
        resultData.PrtArySctList2.Sort()
        ' The tax category list gets the same treatment, so its labels are sorted with "すべて" at
        ' index 0.
        resultData.PrtArySctList2.Insert(0, "すべて")
        ' Table rows are not sorted; only the two lists are.
        Return resultData
    End Function

    '//////////////////////////////////////////
    ' 項目名配列取得
    '//////////////////////////////////////////
    Private Function FuncSetItemName() As ItemName()

        ' アイテム配列取得

        Dim ArrItemName(15) As ItemName

        ' 顧問先リスト領域の取得

        ArrItemName(0).PvtStrItemName = "JimushoID"
        ' The bound 15 gives sixteen slots, 0 through 15. ItemName is a structure, so each slot
        ' already exists and only needs its fields set. Every name here must match a name
        ' FuncObjDataSetAddRow writes, or setting that item fails.
        ArrItemName(0).PvtObjType = GetType(String)

        ArrItemName(1).PvtStrItemName = "NaibuID"
        ArrItemName(1).PvtObjType = GetType(Integer)

        ArrItemName(2).PvtStrItemName = "HojinKojinKbn"
        ArrItemName(2).PvtObjType = GetType(Boolean)

        ArrItemName(3).PvtStrItemName = "FukusuJigyoKbn"
        ArrItemName(3).PvtObjType = GetType(Boolean)

        ArrItemName(4).PvtStrItemName = "ParentKbn"
        ArrItemName(4).PvtObjType = GetType(Boolean)

        ArrItemName(5).PvtStrItemName = "ParentNaibuID"
        ArrItemName(5).PvtObjType = GetType(Integer)

        ' 9.2.0 2009/04/06 added start

        ArrItemName(6).PvtStrItemName = "GroupID"
        ' GroupID is an Integer column, so the value copied into it must convert to Integer.
        ArrItemName(6).PvtObjType = GetType(Integer)

        ' 9.2.0 2009/04/06 added end

        ArrItemName(7).PvtStrItemName = "FromBasicJigyoNendo"
        ' The four year columns are typed Date, so each row value must convert to Date.
        ArrItemName(7).PvtObjType = GetType(Date)

        ArrItemName(8).PvtStrItemName = "ToBasicJigyoNendo"
        ArrItemName(8).PvtObjType = GetType(Date)

        ArrItemName(9).PvtStrItemName = "FromJigyoNendo"
        ArrItemName(9).PvtObjType = GetType(Date)

        ArrItemName(10).PvtStrItemName = "ToJigyoNendo"
        ArrItemName(10).PvtObjType = GetType(Date)

        ArrItemName(11).PvtStrItemName = "KomonsakiID"
        ArrItemName(11).PvtObjType = GetType(String)

        ArrItemName(12).PvtStrItemName = "KomonsakiName"
        ArrItemName(12).PvtObjType = GetType(String)

        ArrItemName(13).PvtStrItemName = "ShinkokuShurui"
        ArrItemName(13).PvtObjType = GetType(String)

        ArrItemName(14).PvtStrItemName = "TeishutsusakiZeimushoName"
        ArrItemName(14).PvtObjType = GetType(String)

        ' 4.1.0 Edit Start 2008/05/16
        ArrItemName(15).PvtStrItemName = "ShinkokushoShuruiKbn"
        ' The raw code is kept as Integer here, while its label goes into the ShinkokuShurui
        ' string column at slot 13.
        ArrItemName(15).PvtObjType = GetType(Integer)
        ' 4.1.0 Edit End 2008/05/16

        Return ArrItemName

    End Function


    '//////////////////////////////////////////
    ' バインド用DataTable取得
    '//////////////////////////////////////////
    Private Function FuncObjMakeTable(ByVal ArgObjDataSet As DataSet, _
                                    ByVal ArgStrTableName As String, _
                                    ByVal ArgItemArray() As ItemName) As DataSet

        ' バインド用DataTable取得

        ArgObjDataSet.Tables.Add(ArgStrTableName)

        Dim ItemName As ItemName

        ' 顧問先情報項目設定
        For Each ItemName In ArgItemArray

            ' PvtObjType is held as Object, so it is cast back to Type. It is then looked up again
            ' by full name, which resolves core types such as String, Integer, Boolean and Date to
            ' themselves.
            ArgObjDataSet.Tables(ArgStrTableName).Columns.Add( _
            ItemName.PvtStrItemName, _
            System.Type.GetType(CType(ItemName.PvtObjType, Type).FullName))

        Next

        ' The caller's DataSet is changed in place and handed back.
        Return ArgObjDataSet

    End Function


    '//////////////////////////////////////////
    ' バインド用DataTable行追加
    '//////////////////////////////////////////
    Private Function FuncObjDataSetAddRow(ByVal ArgObjKmnListItem As ShzKomonsakiListData, _
                                        ByVal ArgObjShzDTKmnSctRltDt As ShzKomonsakiSelectResultData _
                                        ) As ShzKomonsakiSelectResultData

        'ローカル変数宣言 
        Dim RowObjKmnSctData As DataRow

        ' 顧問先行の取得
        RowObjKmnSctData = ArgObjShzDTKmnSctRltDt.PrtObjDataSet.Tables("KomonsakiList").NewRow()
        ' データ取得
        RowObjKmnSctData.Item("JimushoID") = ArgObjKmnListItem.JimushoID
        ' Values are set by column name. The row is only attached to the table by Rows.Add near
        ' the end, after both lists are updated.
        RowObjKmnSctData.Item("NaibuID") = ArgObjKmnListItem.NaibuID
        RowObjKmnSctData.Item("HojinKojinKbn") = ArgObjKmnListItem.HojinKojinKbn
        ' The raw code is stored as it is, and the text label for the same code is written to
        ' ShinkokuShurui further down.
        RowObjKmnSctData.Item("ShinkokushoShuruiKbn") = ArgObjKmnListItem.ShinkokushoShuruiKbn

        ' 9.2.0 2009/04/06 added start
        RowObjKmnSctData.Item("GroupID") = ArgObjKmnListItem.GroupID
        ' 9.2.0 2009/04/06 added end

        RowObjKmnSctData.Item("FukusuJigyoKbn") = ArgObjKmnListItem.FukusuJigyoKbn
        RowObjKmnSctData.Item("ParentKbn") = ArgObjKmnListItem.ParentKbn
        RowObjKmnSctData.Item("ParentNaibuID") = ArgObjKmnListItem.ParentNaibuID

        ' 4.1.0 Add Start 2008/05/16
        RowObjKmnSctData.Item("GroupID") = ArgObjKmnListItem.GroupID
        ' 4.1.0 Add End 2008/05/16

        RowObjKmnSctData.Item("FromBasicJigyoNendo") = ArgObjKmnListItem.FromBasicJigyoNendo
        RowObjKmnSctData.Item("ToBasicJigyoNendo") = ArgObjKmnListItem.ToBasicJigyoNendo
        RowObjKmnSctData.Item("FromJigyoNendo") = ArgObjKmnListItem.FromJigyoNendo
        RowObjKmnSctData.Item("ToJigyoNendo") = ArgObjKmnListItem.ToJigyoNendo
        RowObjKmnSctData.Item("KomonsakiID") = ArgObjKmnListItem.KomonsakiID
        RowObjKmnSctData.Item("KomonsakiName") = ArgObjKmnListItem.KomonsakiName
        '申告書種類ごとの課税区分の変換
        RowObjKmnSctData.Item("ShinkokuShurui") = FuncCHGKazeiKbn(ArgObjKmnListItem.ShinkokushoShuruiKbn)
        ' The office name goes into the row even when it is a duplicate; the duplicate check below
        ' applies only to the filter list.
        RowObjKmnSctData.Item("TeishutsusakiZeimushoName") = ArgObjKmnListItem.TeishutsusakiZeimushoName

        ' Add Start 2008/04/24

        ' 16.0.0 2010/07/12 UPD START
        '提出先
        If FuncCHKArrayList(ArgObjShzDTKmnSctRltDt.PrtArySctList1, ArgObjKmnListItem.TeishutsusakiZeimushoName) = True Then
            ' The name is added only when no existing entry matches it after trimming, so each
            ' office appears once, in the form first seen.
            ArgObjShzDTKmnSctRltDt.PrtArySctList1.Add(ArgObjKmnListItem.TeishutsusakiZeimushoName)
        End If
        ' 16.0.0 2010/07/12 UPD STOP  

        If FuncCHKArrayList(ArgObjShzDTKmnSctRltDt.PrtArySctList2, FuncCHGKazeiKbn(ArgObjKmnListItem.ShinkokushoShuruiKbn)) = True Then
            ' The label is computed again for both the check and the add. For example, many rows
            ' with code 1 add "簡易課税" once. A code outside 0 to 2 yields "", which can also be
            ' added once.
            ArgObjShzDTKmnSctRltDt.PrtArySctList2.Add(FuncCHGKazeiKbn(ArgObjKmnListItem.ShinkokushoShuruiKbn))
        End If
        ' Add End 2008/04/24

        ' 行追加
        ArgObjShzDTKmnSctRltDt.PrtObjDataSet.Tables("KomonsakiList").Rows.Add(RowObjKmnSctData)

        ' The same result object that came in is returned, now holding one more row.
        Return ArgObjShzDTKmnSctRltDt

    End Function

    '//////////////////////////////////////////
    ' 課税区分変換
    '//////////////////////////////////////////
    Private Function FuncCHGKazeiKbn(ByVal ArgIntKazeiKbnKbn As Integer) As String

        ' The empty default is what any code other than 0, 1 or 2 returns. For example, code 5
        ' gives "".
        Dim ReString As String = ""

        '申告書種類ごとの課税区分の変換
        Select Case ArgIntKazeiKbnKbn
            ' Code 0 maps to 免税, 1 to 簡易課税 and 2 to 本則課税.
            Case 0
                ReString = "免税"
            Case 1
                ReString = "簡易課税"
            Case 2
                ReString = "本則課税"
        End Select

        ' Trim leaves these fixed labels unchanged, so the result depends only on the case
        ' matched.
        ReString = Trim(ReString)

        Return ReString

    End Function

    '//////////////////////////////////////////
    ' 重複チェック
    '//////////////////////////////////////////
    Private Function FuncCHKArrayList(ByVal ArgArySctItemList As ArrayList, _
    ByVal ArgStrChkItem As String) As Boolean

        ' 返り値

        Dim BlnRtn As Boolean = True

        ' データチェック

        For Each StrDataItem As String In ArgArySctItemList

            ' 既に存在するか

            If Trim(StrDataItem) = Trim(ArgStrChkItem) Then
                ' Both sides are trimmed, so " A" and "A" count as the same. VB's Trim turns
                ' Nothing into "", so a Nothing name also matches "".
                BlnRtn = False
                Exit For
            End If
        Next

        ' True means the value was not found and may be added. An empty list always returns True.
        Return BlnRtn

    End Function

    ' 構造体宣言

    Public Structure ItemName
        ''' <summary>
        ''' Holds a column name and its type. PvtObjType is declared Object, but FuncObjMakeTable
        ''' casts it to Type, so it must hold a Type.
        ''' </summary>
        Public PvtStrItemName As String
        Public PvtObjType As Object
    End Structure
End Class
