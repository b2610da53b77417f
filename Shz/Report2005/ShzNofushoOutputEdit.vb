Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
''' <summary>
''' Edit class for the consumption-tax payment slip form. Each value is written to the three
''' copies (01), (02) and (03).
''' </summary>
Public Class ShzNofushoOutputEdit
    Inherits EditBase

    ''' <summary>
    ''' Form name passed to FormOpen in OutputEdit; every field name written later must exist on
    ''' this layout, including the (01), (02) and (03) copy suffixes.
    ''' </summary>
    Const FormName As String = "CorShzNofusho"

    ''' <summary>居住地・所在地・所在地・本店又は主たる事業所の所在地の判別</summary>
    ''' <remarks>帳票出力項目の印字位置の振り分けの判定で利用します</remarks>
    Const NozeichiAddressInyoMotoKbnNozei As String = "0"
    ''' <summary>
    ''' These are the two values the return's NozeichiAddressInyoMotoKbn is compared with. For a
    ''' corporation, "0" selects the representative's address and DaihyoshaTel, and "1" selects the
    ''' client's own address and Tel1. A code matching neither leaves the address unprinted and the
    ''' phone empty.
    ''' </summary>
    Const NozeichiAddressInyoMotoKbnJigyo As String = "1"

    ''' <summary>
    ''' These defaults are used only when info.Data holds no slip row.
    ''' </summary>
    Const ZeimokuNumberDefault As String = "240"
    ''' <summary>
    ''' These are assigned to the detached slip row, so they print in the NofushoZeimokuNumber
    ''' fields and the NofushoNumber field. Every other slip column on that row keeps its default.
    ''' </summary>
    Const NofushoNumberDefault As String = "32619"

    ''' <summary>
    ''' The steps run in a fixed order: open the form, choose layers, run positioning, then write
    ''' the fields. EditDataSet writes into the form that FormOpen opened, so that order must hold.
    ''' </summary>
    Public Overloads Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        Try

            ' FormOpen sits inside the Try, so if it throws, the Finally block still runs and
            ' calls FormClose.
            Report.FormOpen(FormName, False)
            ' Layer A is always set; the color setting selects layer C instead of B.
            If ReportCommonInfo.Instance.Color = True Then
                Report.LayerSet("A,C")
            Else
                Report.LayerSet("A,B")
            End If

            'ポジショニング処理
            PositionSetting(Report, info)

            '印字処理
            EditDataSet(Report, info)

        Finally
            ' FormClose runs in Finally, so the form is closed even when positioning or
            ' printing throws.
            Report.FormClose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills all three copies of the slip. A field with a Kbn flag prints the value typed on
    ''' the slip when the flag is set. Otherwise it prints a value derived from the client info
    ''' or from the return row matching the return style and taxation type.
    ''' </summary>
    Private Sub EditDataSet(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

        ' Stays 0 unless a positive return amount is found.
        Dim ConvwarekaeDaikin As Decimal

        ' One DateUtil serves the business-year conversion and both payment-period dates. JpEra is
        ' reassigned by each conversion, so each block must read it straight after its own
        ' ToJapaneseEra call.
        Dim DateUtil As New DateUtil
        Dim JpEra As JapaneseEra

        ' Each typed data set below is filled by merging the same info.Data. Every one is merged
        ' whatever the return style is, and the style code later decides which rows are read.
        Dim ShzShinkokushoIppanData As New ShzShinkokushoIppanData
        Dim ShzShinkokushoIppanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow

        ' This is the simplified counterpart of the row above. It is read for style 0 when the
        ' client's KazeiKbn is "1".
        Dim ShzShinkokushoKaniData As New ShzShinkokushoKaniData
        Dim ShzShinkokushoKaniRow As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow

        ' The client row supplies several values: the submission office name, SeiriCode,
        ' addresses, phones and names. It also supplies the KazeiKbn and HojinKojinKbn values that
        ' steer every selection below.
        Dim ShzKomonsakiInfoData As New ShzKomonsakiInfoData
        Dim ShzKomonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow

        ' The first base row's ShinkokushoYoshikiKbn, checked for "0" to "6", chooses which return
        ' rows supply the amount, the address source code and the address, phone and name
        ' overrides.
        Dim ShzBaseData As New ShzBaseData
        Dim T_ShzBaseRow As ShzBaseData.T_ShzBaseRow

        ' This is the 8% pair. Style 1 reads both rows. Style 2 reads only the general side, both
        ' for the amount and for the source code.
        Dim Shz8PerShinkokushoIppanData As New Shz8perShinkokushoIppanData
        Dim Shz8PerShinkokushoIppanRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow

        Dim Shz8PerShinkokushoKaniData As New Shz8perShinkokushoKaniData
        Dim Shz8PerShinkokushoKaniRow As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow

        ' The 6Shu simplified row is read by styles 2 and 3 when KazeiKbn is "1". It is read
        ' through the row variable, not through the table's Item(0).
        Dim Shz6ShuShinkokushoKaniData As New Shz6ShuShinkokushoKaniData
        Dim Shz6ShuShinkokushoKaniRow As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow

        ' Style 3 reads the V272 general row for both the amount and the source code when KazeiKbn
        ' is not "1".
        Dim ShzV272ShinkokushoIppanData As New ShzV272ShinkokushoIppanData
        Dim ShzV272ShinkokushoIppanRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow

        ' Styles 4 and 5 share this 10% pair. They read the amount, the source code, the tax-place
        ' address and phone overrides, and the name overrides from it.
        Dim Shz10PerShinkokushoIppanData As New Shz10PerShinkokushoIppanData
        Dim Shz10PerShinkokushoIppanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow

        Dim Shz10PerShinkokushoKaniData As New Shz10PerShinkokushoKaniData
        Dim Shz10PerShinkokushoKaniRow As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow

        ' Style 6 reads the VR051 pair in the same roles that styles 4 and 5 give the 10% pair.
        Dim ShzVR051ShinkokushoIppanData As New ShzVR051ShinkokushoIppanData
        Dim ShzVR051ShinkokushoIppanRow As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow

        Dim ShzVR051ShinkokushoKaniData As New ShzVR051ShinkokushoKaniData
        Dim ShzVR051ShinkokushoKaniRow As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow

        '通知書Data
        Dim ShzNofushoData As New ShzNofushoData
        ' All slip-level values and their Kbn flags are read from this one row. The flag decides
        ' whether a typed slip value or a derived value prints.
        Dim resultData As ShzNofushoData.T_ShzNofushoRow

        '帳票データ取得
        ShzNofushoData.Merge(info.Data)
        '申告書Classとの違い
        If ShzNofushoData.T_ShzNofusho.Count <= 0 Then
            ' When there is no slip row, a detached new row stands in with the tax item and
            ' slip numbers preset. Its other columns read as their defaults, and the row is
            ' never added to the table.
            resultData = ShzNofushoData.T_ShzNofusho.NewT_ShzNofushoRow
            resultData.NofushoZeimokuNumber = ZeimokuNumberDefault
            resultData.NofushoNumber = NofushoNumberDefault

        Else
            ' Only the first slip row is used. Any further rows in the table are never read.
            resultData = ShzNofushoData.T_ShzNofusho.Item(0)
        End If

        '一般
        ShzShinkokushoIppanData.Merge(info.Data)
        ' Each return table falls back to a detached new row when it is empty, so the reads
        ' below still have a row. The fallback does not enter the table, so code that reads
        ' Item(0) from a table directly still needs a real row.
        If ShzShinkokushoIppanData.T_ShzShinkokushoIppan.Count <= 0 Then
            ShzShinkokushoIppanRow = ShzShinkokushoIppanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
        Else
            ShzShinkokushoIppanRow = ShzShinkokushoIppanData.T_ShzShinkokushoIppan.Item(0)
        End If
        '簡易
        ShzShinkokushoKaniData.Merge(info.Data)
        If ShzShinkokushoKaniData.T_ShzShinkokushoKani.Count <= 0 Then
            ShzShinkokushoKaniRow = ShzShinkokushoKaniData.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
        Else
            ShzShinkokushoKaniRow = ShzShinkokushoKaniData.T_ShzShinkokushoKani.Item(0)
        End If
        '詳細情報
        ShzKomonsakiInfoData.Merge(info.Data)
        If ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Count <= 0 Then
            ShzKomonsakiInfoRow = ShzKomonsakiInfoData.M_CmmKomonsakiInfo.NewM_CmmKomonsakiInfoRow
        Else
            ShzKomonsakiInfoRow = ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)
        End If

        '基本データ
        ShzBaseData.Merge(info.Data)
        ' The style checks below read T_ShzBase(0) from the table itself, not this row. So the
        ' base table must hold one row; the detached fallback does not stand in for it.
        If ShzBaseData.T_ShzBase.Count <= 0 Then
            T_ShzBaseRow = ShzBaseData.T_ShzBase.NewT_ShzBaseRow
        Else
            T_ShzBaseRow = ShzBaseData.T_ShzBase(0)
        End If

        '8%
        Shz8PerShinkokushoIppanData.Merge(info.Data)
        If Shz8PerShinkokushoIppanData.T_Shz8perShinkokushoIppan.Count <= 0 Then
            Shz8PerShinkokushoIppanRow = Shz8PerShinkokushoIppanData.T_Shz8perShinkokushoIppan.NewT_Shz8perShinkokushoIppanRow
        Else
            Shz8PerShinkokushoIppanRow = Shz8PerShinkokushoIppanData.T_Shz8perShinkokushoIppan.Item(0)
        End If

        Shz8PerShinkokushoKaniData.Merge(info.Data)
        If Shz8PerShinkokushoKaniData.T_Shz8perShinkokushoKani.Count <= 0 Then
            Shz8PerShinkokushoKaniRow = Shz8PerShinkokushoKaniData.T_Shz8perShinkokushoKani.NewT_Shz8perShinkokushoKaniRow
        Else
            Shz8PerShinkokushoKaniRow = Shz8PerShinkokushoKaniData.T_Shz8perShinkokushoKani.Item(0)
        End If

        '6種類
        Shz6ShuShinkokushoKaniData.Merge(info.Data)
        If Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKani.Count <= 0 Then
            Shz6ShuShinkokushoKaniRow = Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKani.NewT_Shz6ShuShinkokushoKaniRow
        Else
            Shz6ShuShinkokushoKaniRow = Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKani.Item(0)
        End If

        'V27.2
        ShzV272ShinkokushoIppanData.Merge(info.Data)
        If ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan.Count <= 0 Then
            ShzV272ShinkokushoIppanRow = ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan.NewT_ShzV272ShinkokushoIppanRow
        Else
            ShzV272ShinkokushoIppanRow = ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppan.Item(0)
        End If

        '10%
        Shz10PerShinkokushoIppanData.Merge(info.Data)
        If Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.Count <= 0 Then
            Shz10PerShinkokushoIppanRow = Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.NewT_Shz10PerShinkokushoIppanRow
        Else
            Shz10PerShinkokushoIppanRow = Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppan.Item(0)
        End If

        Shz10PerShinkokushoKaniData.Merge(info.Data)
        If Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKani.Count <= 0 Then
            Shz10PerShinkokushoKaniRow = Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKani.NewT_Shz10PerShinkokushoKaniRow
        Else
            Shz10PerShinkokushoKaniRow = Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKani.Item(0)
        End If

        'VR0.5.1
        ShzVR051ShinkokushoIppanData.Merge(info.Data)
        If ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppan.Count <= 0 Then
            ShzVR051ShinkokushoIppanRow = ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppan.NewT_ShzVR051ShinkokushoIppanRow
        Else
            ShzVR051ShinkokushoIppanRow = ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppan.Item(0)
        End If

        'VR0.5.1
        ShzVR051ShinkokushoKaniData.Merge(info.Data)
        If ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKani.Count <= 0 Then
            ShzVR051ShinkokushoKaniRow = ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKani.NewT_ShzVR051ShinkokushoKaniRow
        Else
            ShzVR051ShinkokushoKaniRow = ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKani.Item(0)
        End If

#Region "通知書データ"

        '通知書（通知書通番 1固定）

        With resultData
            '通知書番号編集
            Report.Text("NofushoNumber", ShzNullReplace.NStr(.Item("NofushoNumber"), False))

            '通知書年度
            If (NullReplace.NStr(.Item("NofushoNendo")) <> "" AndAlso NullReplace.NStr(.Item("NofushoNendo")) <> "0") OrElse ShzNullReplace.NBool(.Item("NofushoNendoKbn")) = False Then
                ' With the flag set, the year block is skipped when NofushoNendo is empty or
                ' "0"; the era branch does not need that value. With the flag set, the entered year is
                ' padded to two digits (5 prints as 05). Otherwise the era year of the
                ' client's business year is printed, padded the same way.
                If ShzNullReplace.NBool(.Item("NofushoNendoKbn")) = True Then
                    Report.Text("NofushoNendo(01)", ShzNullReplace.NStr(.Item("NofushoNendo"), False).PadLeft(2, "0"c))
                    Report.Text("NofushoNendo(02)", ShzNullReplace.NStr(.Item("NofushoNendo"), False).PadLeft(2, "0"c))
                    Report.Text("NofushoNendo(03)", ShzNullReplace.NStr(.Item("NofushoNendo"), False).PadLeft(2, "0"c))
                Else
                    ' The date returned by UserContext.Komonsaki.ToJigyoNendo is converted to a
                    ' Japanese era, and only its year is printed. The month and day of that
                    ' conversion are not used here.
                    JpEra = DateUtil.ToJapaneseEra(UserContext.Komonsaki.ToJigyoNendo)
                    Report.Text("NofushoNendo(01)", JpEra.Year.ToString.PadLeft(2, "0"c))
                    Report.Text("NofushoNendo(02)", JpEra.Year.ToString.PadLeft(2, "0"c))
                    Report.Text("NofushoNendo(03)", JpEra.Year.ToString.PadLeft(2, "0"c))

                End If
            End If

            '通知書税目番号編集
            Report.Text("NofushoZeimokuNumber(01)", ShzNullReplace.NStr(.Item("NofushoZeimokuNumber"), False))
            ' Copies 02 and 03 get the same tax item number as copy 01. There is no Kbn flag and
            ' no derived value. When the slip table was empty, this is ZeimokuNumberDefault.
            Report.Text("NofushoZeimokuNumber(02)", ShzNullReplace.NStr(.Item("NofushoZeimokuNumber"), False))
            Report.Text("NofushoZeimokuNumber(03)", ShzNullReplace.NStr(.Item("NofushoZeimokuNumber"), False))

            '通知書税務署名編集
            Dim ZeimushoName As String = Nothing

            ' With the flag set, the office name typed on the slip is used; otherwise the
            ' submission office from the client info. The chosen name feeds the number lookup
            ' below, so this step must come first.
            If ShzNullReplace.NBool(.Item("NofushoZeimushoNameKbn")) = True Then
                ' When the flag is set, the typed name is used as stored, even if it is empty. It
                ' does not fall back to the client's submission office.
                ZeimushoName = ShzNullReplace.NStr(.Item("NofushoZeimushoName"), False)
            Else
                '税務署は提出先(M_CmmKomonsakiInfoRow)のTeishutsusakiZeimushoName
                ZeimushoName = ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("TeishutsusakiZeimushoName"), False)
            End If

            Report.Text("NofushoZeimushoName(01)", ZeimushoName)
            Report.Text("NofushoZeimushoName(02)", ZeimushoName)
            Report.Text("NofushoZeimushoName(03)", ZeimushoName)

            '通知書税務署番号編集
            Dim FwkCmmZeimushoLogicGW As New FwkCmmZeimushoLogicGW
            Dim ZeimushoNumber As String = Nothing

            ' The office name picked above, the entered number and its flag are passed in, and
            ' the result is printed as returned.
            ZeimushoNumber = FwkCmmZeimushoLogicGW.GetZeimushoNumber(UserContext, _
            ZeimushoName, ShzNullReplace.NStr(.Item("NofushoZeimushoNumber"), False), ShzNullReplace.NBool(.Item("NofushoZeimushoNumberKbn")), False)

            ' Whatever GetZeimushoNumber returns is passed unchanged to all three number fields.
            ' There is no blank check and no formatting.
            Report.Text("NofushoZeimushoNumber(01)", ZeimushoNumber)
            Report.Text("NofushoZeimushoNumber(02)", ZeimushoNumber)
            Report.Text("NofushoZeimushoNumber(03)", ZeimushoNumber)
            '通知書整理番号編集
            If ShzNullReplace.NBool(.Item("NofushoSeiriNumberKbn")) = True Then
                ' With the flag set, the typed reference number prints even when it is empty. The
                ' client's SeiriCode is used only when the flag is off.
                Report.Text("NofushoSeiriNumber(01)", ShzNullReplace.NStr(.Item("NofushoSeiriNumber"), False))
                Report.Text("NofushoSeiriNumber(02)", ShzNullReplace.NStr(.Item("NofushoSeiriNumber"), False))
                Report.Text("NofushoSeiriNumber(03)", ShzNullReplace.NStr(.Item("NofushoSeiriNumber"), False))
            Else
                ' The client's SeiriCode prints as stored on every copy.
                Report.Text("NofushoSeiriNumber(01)", ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("SeiriCode"), False))
                Report.Text("NofushoSeiriNumber(02)", ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("SeiriCode"), False))
                Report.Text("NofushoSeiriNumber(03)", ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("SeiriCode"), False))
            End If

            '通知書税目名称編集
            Report.Text("NofushoZeimokuName(01)", ShzNullReplace.NStr(.Item("NofushoZeimokuName"), False))
            ' The tax item name is written to copies 01 and 03 only.
            Report.Text("NofushoZeimokuName(03)", ShzNullReplace.NStr(.Item("NofushoZeimokuName"), False))

            '本税額
            '通知書本税額編集
            If ShzNullReplace.NBool(.Item("NofushoHonzeiKingakuKbn")) = True Then
                ' A flagged amount of zero prints nothing, so the three fields stay blank rather
                ' than showing 0. Unlike the derived branch, a negative typed amount does print,
                ' for example -8000 on all three copies.
                If ShzNullReplace.NDec(.Item("NofushoHonzeiKingaku"), False) <> 0 Then
                    Report.Text("NofushoHonzeiKingaku(01)", ShzNullReplace.NDec(.Item("NofushoHonzeiKingaku"), False))
                    Report.Text("NofushoHonzeiKingaku(02)", ShzNullReplace.NDec(.Item("NofushoHonzeiKingaku"), False))
                    Report.Text("NofushoHonzeiKingaku(03)", ShzNullReplace.NDec(.Item("NofushoHonzeiKingaku"), False))
                End If
            Else
                ' Decimal Nothing is 0, so a style code outside 0 to 6 leaves the amount at
                ' zero and nothing prints.
                Dim HonzeiKingaku As Decimal = Nothing
                '印字内容の取得
                If ShzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("0") Then
                    ' Within each style, a KazeiKbn of "1" reads the simplified row and any other
                    ' value reads the general row. Every branch takes the Kingaku26 column of the
                    ' chosen row. For example, style 0 with KazeiKbn "2" reads IppanKingaku26 from
                    ' the base general return.
                    If ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                        HonzeiKingaku = ShzShinkokushoKaniRow.KaniKingaku26
                    Else
                        HonzeiKingaku = ShzShinkokushoIppanRow.IppanKingaku26
                    End If
                ElseIf ShzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("1") Then
                    ' Style 1 reads the 8% pair, simplified or general by the same KazeiKbn rule.
                    If ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                        HonzeiKingaku = Shz8PerShinkokushoKaniRow.KaniKingaku26
                    Else
                        HonzeiKingaku = Shz8PerShinkokushoIppanRow.IppanKingaku26
                    End If
                ElseIf ShzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("2") Then
                    ' Style 2 mixes sources. The simplified side uses the 6Shu row, while the
                    ' general side reuses the 8% general row that style 1 also reads.
                    If ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                        HonzeiKingaku = Shz6ShuShinkokushoKaniRow.KaniKingaku26
                    Else
                        HonzeiKingaku = Shz8PerShinkokushoIppanRow.IppanKingaku26
                    End If
                ElseIf ShzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("3") Then
                    ' Style 3 uses the 6Shu row for the simplified case, like style 2. It uses the
                    ' V272 row for the general case.
                    If ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                        HonzeiKingaku = Shz6ShuShinkokushoKaniRow.KaniKingaku26
                    Else
                        HonzeiKingaku = ShzV272ShinkokushoIppanRow.IppanKingaku26
                    End If


                ElseIf ShzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("4") OrElse _
                      ShzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("5") Then
                    ' Styles 4 and 5 are handled as one case. Both read the 10% rows, so nothing
                    ' in the amount tells them apart.
                    If ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                        HonzeiKingaku = Shz10PerShinkokushoKaniRow.KaniKingaku26
                    Else
                        HonzeiKingaku = Shz10PerShinkokushoIppanRow.IppanKingaku26
                    End If
                ElseIf ShzBaseData.T_ShzBase.Item(0).ShinkokushoYoshikiKbn.Equals("6") Then
                    ' Style 6 reads the VR051 rows. It is the last style code tested, so any other
                    ' code falls through with the amount still zero.
                    If ShzKomonsakiInfoRow.KazeiKbn = "1" Then
                        HonzeiKingaku = ShzVR051ShinkokushoKaniRow.KaniKingaku26
                    Else
                        HonzeiKingaku = ShzVR051ShinkokushoIppanRow.IppanKingaku26
                    End If

                End If

                ' Only a positive return amount is copied. A zero or negative amount leaves
                ' all three fields blank; for example, 152300 prints on every copy and -8000
                ' prints nothing.
                If HonzeiKingaku > 0 Then
                    ' ConvwarekaeDaikin is assigned nowhere else. The check below is therefore
                    ' equivalent to testing HonzeiKingaku > 0.
                    ConvwarekaeDaikin = HonzeiKingaku
                End If

                If ConvwarekaeDaikin <> 0 Then
                    Report.Text("NofushoHonzeiKingaku(01)", ConvwarekaeDaikin)
                    Report.Text("NofushoHonzeiKingaku(02)", ConvwarekaeDaikin)
                    Report.Text("NofushoHonzeiKingaku(03)", ConvwarekaeDaikin)
                End If
            End If
            '通知書住民税額編集
            If ShzNullReplace.NDec(.Item("NofushoJukazeiKingaku"), False) <> 0 Then
                ' The resident tax amount has no flag and no derived source. It prints straight
                ' from the slip only when nonzero, so a negative value prints too.
                Report.Text("NofushoJukazeiKingaku(01)", ShzNullReplace.NDec(.Item("NofushoJukazeiKingaku"), False))
                Report.Text("NofushoJukazeiKingaku(02)", ShzNullReplace.NDec(.Item("NofushoJukazeiKingaku"), False))
                Report.Text("NofushoJukazeiKingaku(03)", ShzNullReplace.NDec(.Item("NofushoJukazeiKingaku"), False))
            End If

            '通知書加算税額該当区分編集
            If Not ShzNullReplace.NStr(.Item("NofushoKasanzeiGaitoKbn"), False) = "1" OrElse ShzNullReplace.NDec(.Item("NofushoKasanzeiZeigaku"), False) = 0 Then
                ' Not binds more loosely than =, so each test reads Not (code = "1") OrElse amount
                ' = 0. A circle stays visible only when the code matches and the added-tax amount
                ' is nonzero. For example, code "2" with 5000 keeps only the Mu circles, while
                ' code "2" with 0 hides all three kinds.
                Report.Visible("CircleNofushoKasanzeiFunofu(01)", False)
                Report.Visible("CircleNofushoKasanzeiFunofu(02)", False)
                Report.Visible("CircleNofushoKasanzeiFunofu(03)", False)
            End If

            ' Same rule for code "2": the Mu circles survive only for that code with a nonzero
            ' added-tax amount.
            If Not ShzNullReplace.NStr(.Item("NofushoKasanzeiGaitoKbn"), False) = "2" OrElse ShzNullReplace.NDec(.Item("NofushoKasanzeiZeigaku"), False) = 0 Then
                Report.Visible("CircleNofushoKasanzeiMu(01)", False)
                Report.Visible("CircleNofushoKasanzeiMu(02)", False)
                Report.Visible("CircleNofushoKasanzeiMu(03)", False)
            End If
            ' Same rule for code "3". An empty code, or any code other than "1", "2" or "3", hides
            ' all nine added-tax circles.
            If Not ShzNullReplace.NStr(.Item("NofushoKasanzeiGaitoKbn"), False) = "3" OrElse ShzNullReplace.NDec(.Item("NofushoKasanzeiZeigaku"), False) = 0 Then
                Report.Visible("CircleNofushoKasanzeiKasho(01)", False)
                Report.Visible("CircleNofushoKasanzeiKasho(02)", False)
                Report.Visible("CircleNofushoKasanzeiKasho(03)", False)
            End If

            '通知書加算税額編集
            If ShzNullReplace.NDec(.Item("NofushoKasanzeiZeigaku"), False) <> 0 Then

                ' The amount uses the same nonzero test as the circles above. So whenever a circle
                ' stays visible, this amount also prints, but an amount can print with every
                ' circle hidden when the code is unknown.
                Report.Text("NofushoKasanzeiZeigaku(01)", ShzNullReplace.NDec(.Item("NofushoKasanzeiZeigaku"), False))
                Report.Text("NofushoKasanzeiZeigaku(02)", ShzNullReplace.NDec(.Item("NofushoKasanzeiZeigaku"), False))
                Report.Text("NofushoKasanzeiZeigaku(03)", ShzNullReplace.NDec(.Item("NofushoKasanzeiZeigaku"), False))

            End If

            '通知書利子税額編集
            If ShzNullReplace.NDec(.Item("NofushoRishigaku"), False) <> 0 Then
                ' The interest amount prints straight from the slip when nonzero, with no flag or
                ' derived fallback.
                Report.Text("NofushoRishigaku(01)", ShzNullReplace.NDec(.Item("NofushoRishigaku"), False))
                Report.Text("NofushoRishigaku(02)", ShzNullReplace.NDec(.Item("NofushoRishigaku"), False))
                Report.Text("NofushoRishigaku(03)", ShzNullReplace.NDec(.Item("NofushoRishigaku"), False))

            End If

            '通知書延滞金額編集
            If ShzNullReplace.NDec(.Item("NofushoEntaigaku"), False) <> 0 Then

                ' The delinquency amount follows the same rule: printed as stored when nonzero,
                ' blank otherwise.
                Report.Text("NofushoEntaigaku(01)", ShzNullReplace.NDec(.Item("NofushoEntaigaku"), False))
                Report.Text("NofushoEntaigaku(02)", ShzNullReplace.NDec(.Item("NofushoEntaigaku"), False))
                Report.Text("NofushoEntaigaku(03)", ShzNullReplace.NDec(.Item("NofushoEntaigaku"), False))

            End If

            '通知書合計額編集
            If ShzNullReplace.NDec(.Item("NofushoGokeigaku"), False) <> 0 Then
                ' The format string gives a literal backslash before the digits and no group
                ' separators, so 123456 prints as \123456. The other amounts go to the form as
                ' plain Decimal values.
                Report.Text("NofushoTotal(01)", Format(ShzNullReplace.NDec(.Item("NofushoGokeigaku"), False), "\\###########0"))
                Report.Text("NofushoTotal(02)", Format(ShzNullReplace.NDec(.Item("NofushoGokeigaku"), False), "\\###########0"))
                Report.Text("NofushoTotal(03)", Format(ShzNullReplace.NDec(.Item("NofushoGokeigaku"), False), "\\###########0"))

            End If

            '通知書納期編集
            '通知書納期自
            If Not .IsNofushoFromNokiNull Then

                ' The null check above is required because CDate on a DBNull value would throw.
                ' The start date is converted to an era date, and its year, month and day go to
                ' separate fields.
                JpEra = DateUtil.ToJapaneseEra(CDate(.Item("NofushoFromNoki")))

                ' Each part is zero-padded to two characters, so era year 6, month 3 and day 1
                ' print as 06, 03 and 01. RSet keeps the width at 2, and a value of three or
                ' more digits would be cut to its leftmost two.
                Report.Text("NofushoFromNokiYear(01)", RSet(Format(JpEra.Year, "00"), 2))
                Report.Text("NofushoFromNokiYear(02)", RSet(Format(JpEra.Year, "00"), 2))
                Report.Text("NofushoFromNokiYear(03)", RSet(Format(JpEra.Year, "00"), 2))

                Report.Text("NofushoFromNokiMonth(01)", RSet(Format(JpEra.Month, "00"), 2))
                Report.Text("NofushoFromNokiMonth(02)", RSet(Format(JpEra.Month, "00"), 2))
                Report.Text("NofushoFromNokiMonth(03)", RSet(Format(JpEra.Month, "00"), 2))

                Report.Text("NofushoFromNokiDay(01)", RSet(Format(JpEra.Day, "00"), 2))
                Report.Text("NofushoFromNokiDay(02)", RSet(Format(JpEra.Day, "00"), 2))
                Report.Text("NofushoFromNokiDay(03)", RSet(Format(JpEra.Day, "00"), 2))

            End If

            '通知書納期至
            If Not .IsNofushoToNokiNull Then
                ' The end date follows the same rules independently. Either date can print without
                ' the other, and a null end date leaves all nine of its fields blank.
                JpEra = DateUtil.ToJapaneseEra(CDate(.Item("NofushoToNoki")))

                ' The same two-digit padding as the start date applies, so era year 7 prints as
                ' 07.
                Report.Text("NofushoToNokiYear(01)", RSet(Format(JpEra.Year, "00"), 2))
                Report.Text("NofushoToNokiYear(02)", RSet(Format(JpEra.Year, "00"), 2))
                Report.Text("NofushoToNokiYear(03)", RSet(Format(JpEra.Year, "00"), 2))

                Report.Text("NofushoToNokiMonth(01)", RSet(Format(JpEra.Month, "00"), 2))
                Report.Text("NofushoToNokiMonth(02)", RSet(Format(JpEra.Month, "00"), 2))
                Report.Text("NofushoToNokiMonth(03)", RSet(Format(JpEra.Month, "00"), 2))

                Report.Text("NofushoToNokiDay(01)", RSet(Format(JpEra.Day, "00"), 2))
                Report.Text("NofushoToNokiDay(02)", RSet(Format(JpEra.Day, "00"), 2))
                Report.Text("NofushoToNokiDay(03)", RSet(Format(JpEra.Day, "00"), 2))
            End If

            '通知書申告種類区分編集
            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "0" Then
                ' Each of the eight circle kinds is hidden unless the trimmed NofushoShinkokuKbn
                ' equals its own code, "0" to "7". At most one kind therefore stays visible. For
                ' example, " 3" trims to "3" and leaves only the Kakutei circles, while an empty
                ' code hides all eight kinds.
                Report.Visible("CircleNofushoShinkokuYotei1ki(01)", False)
                Report.Visible("CircleNofushoShinkokuYotei1ki(02)", False)
                Report.Visible("CircleNofushoShinkokuYotei1ki(03)", False)
            End If

            ' Code "1" keeps the Yotei2ki circles; every other code hides them.
            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "1" Then
                Report.Visible("CircleNofushoShinkokuYotei2ki(01)", False)
                Report.Visible("CircleNofushoShinkokuYotei2ki(02)", False)
                Report.Visible("CircleNofushoShinkokuYotei2ki(03)", False)
            End If

            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "2" Then
                Report.Visible("CircleNofushoShinkokuChukan(01)", False)
                Report.Visible("CircleNofushoShinkokuChukan(02)", False)
                Report.Visible("CircleNofushoShinkokuChukan(03)", False)
            End If

            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "3" Then
                Report.Visible("CircleNofushoShinkokuKakutei(01)", False)
                Report.Visible("CircleNofushoShinkokuKakutei(02)", False)
                Report.Visible("CircleNofushoShinkokuKakutei(03)", False)
            End If

            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "4" Then
                Report.Visible("CircleNofushoShinkokuShusei(01)", False)
                Report.Visible("CircleNofushoShinkokuShusei(02)", False)
                Report.Visible("CircleNofushoShinkokuShusei(03)", False)
            End If

            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "5" Then
                Report.Visible("CircleNofushoShinkokuKosei(01)", False)
                Report.Visible("CircleNofushoShinkokuKosei(02)", False)
                Report.Visible("CircleNofushoShinkokuKosei(03)", False)
            End If

            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "6" Then
                Report.Visible("CircleNofushoShinkokuKettei(01)", False)
                Report.Visible("CircleNofushoShinkokuKettei(02)", False)
                Report.Visible("CircleNofushoShinkokuKettei(03)", False)
            End If

            ' Code "7" keeps the Sonota circles. Any code above "7" leaves no circle of this group
            ' visible.
            If ShzNullReplace.NStr(.Item("NofushoShinkokuKbn"), False).Trim <> "7" Then
                Report.Visible("CircleNofushoShinkokuSonota(01)", False)
                Report.Visible("CircleNofushoShinkokuSonota(02)", False)
                Report.Visible("CircleNofushoShinkokuSonota(03)", False)
            End If

        End With

        'データ取得
        Dim HjnDaihyoshaAddress1, HjnDaihyoshaAddress2 As String
        Dim KomonsakiAddress1, KomonsakiAddress2 As String
        Dim DaihyoshaTel, Tel1 As String

        ' These client values are the defaults for the slip's address and phone. Styles 4 to 6 may
        ' overwrite them below, before the address and phone are chosen.
        With ShzKomonsakiInfoRow

            '代表者住所取得
            HjnDaihyoshaAddress1 = ShzNullReplace.NStr(.Item("DaihyoshaAddress1"), False)
            HjnDaihyoshaAddress2 = ShzNullReplace.NStr(.Item("DaihyoshaAddress2"), False)
            ' The two address lines are joined with no separator, and an empty part adds
            ' nothing.
            HjnDaihyoshaAddress1 = HjnDaihyoshaAddress1 & HjnDaihyoshaAddress2
            '顧問先住所取得
            KomonsakiAddress1 = ShzNullReplace.NStr(.Item("Address1"), False)
            KomonsakiAddress2 = ShzNullReplace.NStr(.Item("Address2"), False)
            KomonsakiAddress1 = KomonsakiAddress1 & KomonsakiAddress2
            ' DaihyoshaTel is used for a corporation whose source code is "0". Tel1 is used for an
            ' individual and for a corporation with source code "1".
            DaihyoshaTel = ShzNullReplace.NStr(.Item("DaihyoshaTel"), False)

            Tel1 = ShzNullReplace.NStr(.Item("Tel1"), False)
        End With
        '各申告書によって住所項目が異なるため取得できる住所項目をSET
        Dim NozeichiAddressInyoMotoKbn As String = Nothing
        ' Starting from String.Empty rather than Nothing lets the Split below still run when no
        ' branch assigns TelKbn. The split then yields one empty part, which goes to Tel11.
        Dim TelKbn As String = String.Empty

        '一般共通編集
        If ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("0") Then
            ' Styles 0 to 3 only read the source code here. They never override the client's
            ' address or phone, so the defaults above print unchanged.
            If ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KazeiKbn"), False).Equals("1") Then
                ' This reads Item(0) from the table rather than the fallback row, so for style
                ' 0 the matching return table must hold a row. Styles 1 and 2 read the 8%
                ' tables the same way.
                NozeichiAddressInyoMotoKbn = ShzShinkokushoKaniData.T_ShzShinkokushoKani.Item(0).NozeichiAddressInyoMotoKbn

            Else
                NozeichiAddressInyoMotoKbn = ShzShinkokushoIppanData.T_ShzShinkokushoIppan.Item(0).NozeichiAddressInyoMotoKbn
            End If

        ElseIf ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("1") Then

            ' For style 1, the simplified code comes from the 8% simplified table and the general
            ' code from the 8% general table, both read through Item(0).
            If ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KazeiKbn"), False).Equals("1") Then
                NozeichiAddressInyoMotoKbn = Shz8PerShinkokushoKaniData.T_Shz8perShinkokushoKani.Item(0).NozeichiAddressInyoMotoKbn
            Else
                NozeichiAddressInyoMotoKbn = Shz8PerShinkokushoIppanData.T_Shz8perShinkokushoIppan.Item(0).NozeichiAddressInyoMotoKbn
            End If

        ElseIf ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("2") Then

            If ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KazeiKbn"), False).Equals("1") Then
                ' Style 2 reads the simplified code through the 6Shu row variable chosen earlier,
                ' not through Item(0) of the table.
                NozeichiAddressInyoMotoKbn = Shz6ShuShinkokushoKaniRow.NozeichiAddressInyoMotoKbn
            Else
                ' Style 2 takes the simplified code from the 6Shu row but the general code
                ' from the 8% table, matching the amount selection above.
                NozeichiAddressInyoMotoKbn = Shz8PerShinkokushoIppanData.T_Shz8perShinkokushoIppan.Item(0).NozeichiAddressInyoMotoKbn
            End If

        ElseIf ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("3") Then

            If ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KazeiKbn"), False).Equals("1") Then
                NozeichiAddressInyoMotoKbn = Shz6ShuShinkokushoKaniRow.NozeichiAddressInyoMotoKbn
            Else
                ' Style 3 reads both codes through the row variables, like the amount selection
                ' for the same style.
                NozeichiAddressInyoMotoKbn = ShzV272ShinkokushoIppanRow.NozeichiAddressInyoMotoKbn
            End If

        ElseIf ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") OrElse _
           ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then

            ' In styles 4 and 5 the return can override the client master. When its flags are
            ' set, the return's tax-place address and phone replace both the representative
            ' and client values, so whichever branch below is chosen prints the return's data.
            Dim NozeichiAddressKbn As Boolean = False
            ' Both flags start False, so an override happens only when the chosen return row sets
            ' them.
            Dim NozeichiTelKbn As Boolean = False

            Dim NozeichiAddress As String
            Dim NozeiTel As String

            If ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KazeiKbn"), False).Equals("1") Then
                NozeichiAddressInyoMotoKbn = Shz10PerShinkokushoKaniRow.NozeichiAddressInyoMotoKbn
                ' The override flag and address come from the same row as the source code. A
                ' simplified return never mixes in the general return's values, or the reverse.
                NozeichiAddressKbn = Shz10PerShinkokushoKaniRow.NozeichiAddressKbn
                ' Address parts 1 and 2 are joined with no separator.
                NozeichiAddress = ShzNullReplace.NStr(Shz10PerShinkokushoKaniRow.Item("NozeichiAddress1"), False) & _
                ShzNullReplace.NStr(Shz10PerShinkokushoKaniRow.Item("NozeichiAddress2"), False)
                NozeichiTelKbn = Shz10PerShinkokushoKaniRow.NozeichiTelKbn
                NozeiTel = ShzNullReplace.NStr(Shz10PerShinkokushoKaniRow.Item("NozeichiTel"), False)
            Else
                NozeichiAddressInyoMotoKbn = Shz10PerShinkokushoIppanRow.NozeichiAddressInyoMotoKbn
                NozeichiAddressKbn = Shz10PerShinkokushoIppanRow.NozeichiAddressKbn
                ' The general row is read the same way: its address parts are joined with no
                ' separator, and its flags and phone come from that row alone.
                NozeichiAddress = ShzNullReplace.NStr(Shz10PerShinkokushoIppanRow.Item("NozeichiAddress1"), False) & _
                ShzNullReplace.NStr(Shz10PerShinkokushoIppanRow.Item("NozeichiAddress2"), False)
                NozeichiTelKbn = Shz10PerShinkokushoIppanRow.NozeichiTelKbn
                NozeiTel = ShzNullReplace.NStr(Shz10PerShinkokushoIppanRow.Item("NozeichiTel"), False)
            End If

            If NozeichiTelKbn = True Then
                ' When the flag is set, an empty NozeichiTel still replaces both phone defaults.
                DaihyoshaTel = NozeiTel
                Tel1 = NozeiTel
            End If

            If NozeichiAddressKbn = True Then
                ' As with the phone, an empty address from the return still replaces both address
                ' defaults when its flag is set.
                HjnDaihyoshaAddress1 = NozeichiAddress
                KomonsakiAddress1 = NozeichiAddress
            End If

            '6種対応
        ElseIf ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6") Then

            ' Style 6 applies the same override, using the VR051 rows.
            Dim NozeichiAddressKbn As Boolean = False
            Dim NozeichiTelKbn As Boolean = False

            Dim NozeichiAddress As String
            Dim NozeiTel As String

            If ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KazeiKbn"), False).Equals("1") Then
                ' The simplified VR051 row supplies the source code, the override flags, the
                ' joined address and the phone, just as the 10% row does for styles 4 and 5.
                NozeichiAddressInyoMotoKbn = ShzVR051ShinkokushoKaniRow.NozeichiAddressInyoMotoKbn
                NozeichiAddressKbn = ShzVR051ShinkokushoKaniRow.NozeichiAddressKbn
                NozeichiAddress = ShzNullReplace.NStr(ShzVR051ShinkokushoKaniRow.Item("NozeichiAddress1"), False) & _
                ShzNullReplace.NStr(ShzVR051ShinkokushoKaniRow.Item("NozeichiAddress2"), False)
                NozeichiTelKbn = ShzVR051ShinkokushoKaniRow.NozeichiTelKbn
                NozeiTel = ShzNullReplace.NStr(ShzVR051ShinkokushoKaniRow.Item("NozeichiTel"), False)
            Else
                NozeichiAddressInyoMotoKbn = ShzVR051ShinkokushoIppanRow.NozeichiAddressInyoMotoKbn
                NozeichiAddressKbn = ShzVR051ShinkokushoIppanRow.NozeichiAddressKbn
                NozeichiAddress = ShzNullReplace.NStr(ShzVR051ShinkokushoIppanRow.Item("NozeichiAddress1"), False) & _
                ShzNullReplace.NStr(ShzVR051ShinkokushoIppanRow.Item("NozeichiAddress2"), False)
                NozeichiTelKbn = ShzVR051ShinkokushoIppanRow.NozeichiTelKbn
                NozeiTel = ShzNullReplace.NStr(ShzVR051ShinkokushoIppanRow.Item("NozeichiTel"), False)
            End If

            If NozeichiTelKbn = True Then
                ' The same phone override as styles 4 and 5 applies here, including an empty
                ' value.
                DaihyoshaTel = NozeiTel
                Tel1 = NozeiTel
            End If

            If NozeichiAddressKbn = True Then
                HjnDaihyoshaAddress1 = NozeichiAddress
                KomonsakiAddress1 = NozeichiAddress
            End If
        End If


        ' The address is chosen by priority: the slip's own flagged address first, then an
        ' individual's client address, then, for a corporation, the source code.
        With resultData
            '通知書住所・所在地編集
            If .NofushoAddressKbn Then
                ' The flagged slip address prints exactly as stored, with no joining and no return
                ' override.
                Report.Text("NofushoAddress(01)", .NofushoAddress)
                Report.Text("NofushoAddress(02)", .NofushoAddress)
                Report.Text("NofushoAddress(03)", .NofushoAddress)
            ElseIf Not ShzKomonsakiInfoRow.HojinKojinKbn Then
                '個人
                Report.Text("NofushoAddress(01)", KomonsakiAddress1)
                ' For an individual the source code is never consulted. KomonsakiAddress1 prints,
                ' which in styles 4 to 6 may already hold the return's address.
                Report.Text("NofushoAddress(02)", KomonsakiAddress1)
                Report.Text("NofushoAddress(03)", KomonsakiAddress1)
            ElseIf NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then
                '法人納税地
                Report.Text("NofushoAddress(01)", HjnDaihyoshaAddress1)
                ' A corporation with code "0" gets the representative's joined address, or the
                ' return's tax-place address when an override applied.
                Report.Text("NofushoAddress(02)", HjnDaihyoshaAddress1)
                Report.Text("NofushoAddress(03)", HjnDaihyoshaAddress1)
            ElseIf NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then
                '法人所在地
                Report.Text("NofushoAddress(01)", KomonsakiAddress1)
                ' A corporation with code "1" gets the client's own address. A code matching
                ' neither constant writes no address at all.
                Report.Text("NofushoAddress(02)", KomonsakiAddress1)
                Report.Text("NofushoAddress(03)", KomonsakiAddress1)
            End If
            '通知書電話番号編集
            If .NofushoTelKbn Then
                ' The phone follows the same priority as the address, so a flagged slip phone
                ' beats every derived value.
                TelKbn = .NofushoTel
            ElseIf Not ShzKomonsakiInfoRow.HojinKojinKbn Then
                '個人
                TelKbn = Tel1
            ElseIf NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnNozei) Then
                '法人納税地
                TelKbn = DaihyoshaTel
            ElseIf NozeichiAddressInyoMotoKbn.Equals(NozeichiAddressInyoMotoKbnJigyo) Then
                '法人所在地
                TelKbn = Tel1
            End If

            Dim TEstr() As String
            ' TelKbn gets its value from the slip flag, from an individual, or from a source
            ' code of "0" or "1"; otherwise it stays empty. Each hyphen-separated part goes
            ' to its own field: 03-1234-5678 fills Tel11, Tel12 and Tel13 on all three copies,
            ' and a number without hyphens lands wholly in Tel11.
            TEstr = TelKbn.Split("-"c)
            Dim TeI As Integer
            ' Field names are built as "Tel1" plus a 1-based part index. A number with one hyphen
            ' fills Tel11 and Tel12 and leaves Tel13 unwritten. A number with three hyphens yields
            ' four parts and writes up to Tel14.
            For TeI = 0 To TEstr.Length - 1
                Report.Text("Tel1" + (TeI + 1).ToString + "(01)", TEstr(TeI))
                Report.Text("Tel1" + (TeI + 1).ToString + "(02)", TEstr(TeI))
                Report.Text("Tel1" + (TeI + 1).ToString + "(03)", TEstr(TeI))
            Next

            '名称氏名・所在地編集
            Dim HjnName As String
            Dim NofushoFurigana As String
            ' A corporation starts from the representative's name and reading, an individual
            ' from the client's name. Styles 4, 5 and 6 may then replace these from the
            ' return, and the slip's own name flag below wins over all of them.
            If ShzKomonsakiInfoRow.HojinKojinKbn Then
                HjnName = ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("DaihyoshaName"), False)
                NofushoFurigana = ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("DaihyoshaNameFurigana"), False)
            Else
                HjnName = ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KomonsakiName"), False)
                NofushoFurigana = ShzNullReplace.NStr(ShzKomonsakiInfoRow.Item("KomonsakiNameFurigana"), False)
            End If

            '一般共通編集(4,5)
            If ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") OrElse _
            ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
                ' Overrides work field by field: the reading and the name each have their own
                ' flag, so a return can replace one and keep the other. A corporation uses the
                ' return's representative fields, and an individual uses the Yago fields.
                If ShzKomonsakiInfoRow.HojinKojinKbn Then
                    If ShzNullReplace.NStr(ShzKomonsakiInfoRow.KazeiKbn, False).Equals("1") Then
                        If Shz10PerShinkokushoKaniRow.DaihyoshaFuriganaKbn Then
                            NofushoFurigana = Shz10PerShinkokushoKaniRow.DaihyoshaFurigana
                        End If
                        If Shz10PerShinkokushoKaniRow.DaihyoshaNameKbn Then
                            HjnName = Shz10PerShinkokushoKaniRow.DaihyoshaName
                        End If
                    Else
                        If Shz10PerShinkokushoIppanRow.DaihyoshaFuriganaKbn Then
                            NofushoFurigana = Shz10PerShinkokushoIppanRow.DaihyoshaFurigana
                        End If
                        If Shz10PerShinkokushoIppanRow.DaihyoshaNameKbn Then
                            HjnName = Shz10PerShinkokushoIppanRow.DaihyoshaName
                        End If
                    End If
                Else
                    ' For an individual, the simplified or general row is chosen by the same
                    ' KazeiKbn rule, and its Yago and YagoFurigana replace the client's name and
                    ' reading.
                    If ShzNullReplace.NStr(ShzKomonsakiInfoRow.KazeiKbn, False).Equals("1") Then
                        If Shz10PerShinkokushoKaniRow.YagoFuriganaKbn Then
                            NofushoFurigana = Shz10PerShinkokushoKaniRow.YagoFurigana
                        End If
                        If Shz10PerShinkokushoKaniRow.YagoKbn Then
                            HjnName = Shz10PerShinkokushoKaniRow.Yago
                        End If
                    Else
                        If Shz10PerShinkokushoIppanRow.YagoFuriganaKbn Then
                            NofushoFurigana = Shz10PerShinkokushoIppanRow.YagoFurigana
                        End If
                        If Shz10PerShinkokushoIppanRow.YagoKbn Then
                            HjnName = Shz10PerShinkokushoIppanRow.Yago
                        End If
                    End If
                End If
            End If
            '6種対応
            If ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("6") Then
                ' Style 6 mirrors the styles 4 and 5 block with the VR051 rows. A style code can
                ' match only one of the two blocks, so at most one override set applies.
                If ShzKomonsakiInfoRow.HojinKojinKbn Then
                    If ShzNullReplace.NStr(ShzKomonsakiInfoRow.KazeiKbn, False).Equals("1") Then
                        If ShzVR051ShinkokushoKaniRow.DaihyoshaFuriganaKbn Then
                            NofushoFurigana = ShzVR051ShinkokushoKaniRow.DaihyoshaFurigana
                        End If
                        If ShzVR051ShinkokushoKaniRow.DaihyoshaNameKbn Then
                            HjnName = ShzVR051ShinkokushoKaniRow.DaihyoshaName
                        End If
                    Else
                        If ShzVR051ShinkokushoIppanRow.DaihyoshaFuriganaKbn Then
                            NofushoFurigana = ShzVR051ShinkokushoIppanRow.DaihyoshaFurigana
                        End If
                        If ShzVR051ShinkokushoIppanRow.DaihyoshaNameKbn Then
                            HjnName = ShzVR051ShinkokushoIppanRow.DaihyoshaName
                        End If
                    End If
                Else
                    If ShzNullReplace.NStr(ShzKomonsakiInfoRow.KazeiKbn, False).Equals("1") Then
                        If ShzVR051ShinkokushoKaniRow.YagoFuriganaKbn Then
                            NofushoFurigana = ShzVR051ShinkokushoKaniRow.YagoFurigana
                        End If
                        If ShzVR051ShinkokushoKaniRow.YagoKbn Then
                            HjnName = ShzVR051ShinkokushoKaniRow.Yago
                        End If
                    Else
                        If ShzVR051ShinkokushoIppanRow.YagoFuriganaKbn Then
                            NofushoFurigana = ShzVR051ShinkokushoIppanRow.YagoFurigana
                        End If
                        If ShzVR051ShinkokushoIppanRow.YagoKbn Then
                            HjnName = ShzVR051ShinkokushoIppanRow.Yago
                        End If
                    End If
                End If
            End If

            ' When flagged, the slip's own name wins over every value built above.
            If ShzNullReplace.NBool(.Item("NofushoNameKbn")) Then
                Report.Text("NofushoName(01)", ShzNullReplace.NStr(.Item("NofushoName"), False))
                Report.Text("NofushoName(02)", ShzNullReplace.NStr(.Item("NofushoName"), False))
                Report.Text("NofushoName(03)", ShzNullReplace.NStr(.Item("NofushoName"), False))
            Else
                Report.Text("NofushoName(01)", HjnName)
                Report.Text("NofushoName(02)", HjnName)
                Report.Text("NofushoName(03)", HjnName)
            End If
            '通知書名称フリガナ編集
            If ShzNullReplace.NBool(.Item("NofushoFuriganaKbn")) Then
                ' The reading follows the same rule under its own flag. A slip can override the
                ' name but keep the derived reading, or the reverse.
                Report.Text("NofushoFurigana(01)", ShzNullReplace.NStr(.Item("NofushoFurigana"), False))
                Report.Text("NofushoFurigana(02)", ShzNullReplace.NStr(.Item("NofushoFurigana"), False))
                Report.Text("NofushoFurigana(03)", ShzNullReplace.NStr(.Item("NofushoFurigana"), False))
            Else
                ' With the flag off, the reading built above prints. That is the client or
                ' representative reading, possibly replaced by the return in styles 4 to 6.
                Report.Text("NofushoFurigana(01)", NofushoFurigana)
                Report.Text("NofushoFurigana(02)", NofushoFurigana)
                Report.Text("NofushoFurigana(03)", NofushoFurigana)
            End If

        End With

#End Region


    End Sub


End Class
