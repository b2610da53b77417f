' Shows one saved record of the 2-2 consumption tax calculation sheet on a form page, working on
' tables that the base form exposes through CommonDS. The properties read those tables from
' CommonDS on each access. ShowData takes the first row of the 2-2 table and pushes each column
' into its editor. Plain columns go in through DBValue. Others are registered with
' shzOverWriteControler along with their matching Kbn column. A 2-2 row must exist in CommonDS
' before ShowData is called, and the method fills values first, then runs SetEnabledControl, then
' registers 11C last.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzV272Fuhyo22
    Inherits frmShz8PerTreePageBase

#Region "変数定義"

    ''' <summary>
    ''' 前検証で「非検証」が押下された場合のコントロール単位のチェック制御
    ''' </summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

#End Region


#Region "プロパティー"

    ''' <summary>
    ''' These properties hold no table reference of their own, so each access reads whatever table
    ''' CommonDS holds at that moment.
    ''' </summary>
    Private ReadOnly Property ShzKomonsakiInfo() As ShzKomonsakiInfoData
        Get
            Return Me.CommonDS.ShzKomonsakiInfoData
        End Get
    End Property

    Private ReadOnly Property ShzBase() As ShzBaseData
        Get
            Return CommonDS.ShzBaseData
        End Get
    End Property

    Private ReadOnly Property ShzV272Fhyo2Ippan() As ShzV272Fhyo2IppanData
        Get
            Return Me.CommonDS.ShzV272Fhyo2Ippan
        End Get
    End Property

    ''' <summary>
    ''' This is the only settable property in the file. Assigning it replaces the table on CommonDS
    ''' itself, so the next ShowData reads row 0 of the new table.
    ''' </summary>
    Private Property ShzV272Fhyo22Ippan() As ShzV272Fhyo2_2IppanData
        Get
            Return Me.CommonDS.ShzV272Fhyo22Ippan
        End Get
        Set(ByVal value As ShzV272Fhyo2_2IppanData)
            Me.CommonDS.ShzV272Fhyo22Ippan = value
        End Set
    End Property

    Private ReadOnly Property ShzV272ShinkokushoIppan() As ShzV272ShinkokushoIppanData
        Get
            Return Me.CommonDS.ShzV272ShinkokushoIppan
        End Get
    End Property

#End Region


#Region "ページデータ表示"

    ''' <summary>
    ''' Copies the saved row onto the sheet. Plain fields get DBValue directly. Fields declared as
    ''' JalnorexResultNumericEditor go through shzOverWriteControler together with their Kbn column,
    ''' except where overWriteKbn turns that off. SetEnabledControl then sets which fields can be
    ''' edited.
    ''' </summary>
    Friend Overrides Sub ShowData()

        ' Only row 0 is shown. If the table has no rows, the typed indexer throws here before any
        ' editor is touched, so a row has to be in place before ShowData runs.
        Dim t_ShzV272Fhyo2_2IppanRow As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow = ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0)

        '課税仕入れに係る消費税額の計算表
        txtFhyo22Kingaku1A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1A
        ' When overWriteKbn is True, 1B, 1C, 8B and 8C are registered with the controller together
        ' with their Kbn columns. When it is False, they get their values only and their Kbn
        ' columns are not read in this method.
        If Me.overWriteKbn Then
            ' Each Add call passes the control, then the same row column twice as the second and
            ' third arguments, then the Kbn column that belongs to that value. Every registration
            ' in this method follows that shape.
            shzOverWriteControler.Add(txtFhyo22Kingaku1B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1BKbn)
            shzOverWriteControler.Add(txtFhyo22Kingaku1C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1CKbn)
            shzOverWriteControler.Add(txtFhyo22Kingaku8B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8BKbn)
            shzOverWriteControler.Add(txtFhyo22Kingaku8C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8CKbn)
        Else
            ' These four fields are declared as JalnorexResultNumericEditor. The cast sets DBValue
            ' through JalnorexNumericEditor, so they are filled the same way as the plain fields.
            CType(Me.txtFhyo22Kingaku1B, Framework.UI.JalnorexNumericEditor).DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1B
            CType(Me.txtFhyo22Kingaku1C, Framework.UI.JalnorexNumericEditor).DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1C
            CType(Me.txtFhyo22Kingaku8B, Framework.UI.JalnorexNumericEditor).DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8B
            CType(Me.txtFhyo22Kingaku8C, Framework.UI.JalnorexNumericEditor).DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8C
        End If
        ' 1D takes a plain value on both paths of the branch above. The rows 2 to 7 that follow
        ' fill only their D column.
        txtFhyo22Kingaku1D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku1D

        '非課税売上げに係る消費税額の計算表
        txtFhyo22Kingaku2D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku2D
        txtFhyo22Kingaku3D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku3D
        txtFhyo22Kingaku4D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku4D
        txtFhyo22Kingaku5D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku5D
        txtFhyo22Kingaku6D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku6D
        txtFhyo22Kingaku7D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku7D

        ' Unlike 1B to 8C, the taxable sales rate is registered with the controller whatever
        ' overWriteKbn holds, together with NKazeiUriageRateKbn.
        shzOverWriteControler.Add(txtKazeiUriageRate, t_ShzV272Fhyo2_2IppanRow.NKazeiUriageRate, t_ShzV272Fhyo2_2IppanRow.NKazeiUriageRate, t_ShzV272Fhyo2_2IppanRow.NKazeiUriageRateKbn)

        ''個別対応方式による控除対象仕入れに係る消費税額及び控除対象仕入れに係る消費税額の計算表
        txtFhyo22Kingaku8A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8A
        ' 8A and 8D are plain values. 8B and 8C of the same row already took theirs in the
        ' overWriteKbn branch at the top of the method.
        txtFhyo22Kingaku8D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku8D
        ' In row 9, columns A to C go through the controller on every call with their own Kbn
        ' columns, and only 9D is a plain value.
        shzOverWriteControler.Add(txtFhyo22Kingaku9A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9AKbn)
        shzOverWriteControler.Add(txtFhyo22Kingaku9B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9BKbn)
        shzOverWriteControler.Add(txtFhyo22Kingaku9C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9CKbn)
        txtFhyo22Kingaku9D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku9D
        ' Row 10 fills only C and D. In row 11 only 11D is set as a plain value in this part of
        ' the method, and 11A and 11B are not set anywhere in ShowData.
        txtFhyo22Kingaku10C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku10C
        txtFhyo22Kingaku10D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku10D

        ' 2015/04/14 税率の改正を反映
        ''比例配分方式による控除対象仕入れに係る消費税額及び控除対象仕入れに係る消費税額の計算表
        txtFhyo22Kingaku11D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku11D

        ' 2015/04/14 税率の改正を反映
        '経過措置の適用を受けない課税資産の譲渡等がある場合の控除対象仕入れに係る消費税額及び控除対象仕入れに係る消費税額の計算
        txtFhyo22Kingaku12A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku12A
        ' Rows 12 through 21 fill all four columns A to D as plain values, with no Kbn column
        ' involved.
        txtFhyo22Kingaku12B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku12B
        txtFhyo22Kingaku12C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku12C
        txtFhyo22Kingaku12D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku12D
        ' 2015/04/14 税率の改正を反映
        ''比例配分方式
        txtFhyo22Kingaku13A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku13A
        txtFhyo22Kingaku13B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku13B
        txtFhyo22Kingaku13C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku13C
        txtFhyo22Kingaku13D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku13D

        ' 2015/04/14 税率の改正を反映
        '個別対応方式
        txtFhyo22Kingaku14A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku14A
        txtFhyo22Kingaku14B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku14B
        txtFhyo22Kingaku14C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku14C
        txtFhyo22Kingaku14D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku14D

        ' 2015/04/14 税率の改正を反映
        ''経過措置の適用を受ける課税資産の譲渡等がある場合の控除対象仕入れに係る消費税額及び控除対象仕入れに係る消費税額の計算
        ' 2015/04/14 税率の改正を反映
        ''税率の異なるごとの
        txtFhyo22Kingaku15A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku15A
        txtFhyo22Kingaku15B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku15B
        txtFhyo22Kingaku15C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku15C
        txtFhyo22Kingaku15D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku15D
        ' 2015/04/14 税率の改正を反映
        ''個別対応方式による控除対象仕入れに係る消費税額及び控除対象仕入れに係る消費税額の計算
        txtFhyo22Kingaku16A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku16A
        txtFhyo22Kingaku16B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku16B
        txtFhyo22Kingaku16C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku16C
        txtFhyo22Kingaku16D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku16D
        'ページ25
        ' 2015/04/14 税率の改正を反映
        ''比例配分方式による控除対象仕入れに係る消費税額及び控除対象仕入れに係る消費税額の計算 (1)又は(2)の方式の適用を受ける金額の計算
        txtFhyo22Kingaku17A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku17A
        txtFhyo22Kingaku17B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku17B
        txtFhyo22Kingaku17C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku17C
        txtFhyo22Kingaku17D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku17D
        ''比例配分方式による控除対象仕入れに係る消費税額及び控除対象仕入れに係る消費税額の計算 (3)の割合が95%未満の時の金額の計算
        txtFhyo22Kingaku18A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku18A
        txtFhyo22Kingaku18B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku18B
        txtFhyo22Kingaku18C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku18C
        txtFhyo22Kingaku18D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku18D
        'ページ25
        ''前課税期間が一年の場合の控除税額の計算
        txtFhyo22Kingaku19A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku19A
        txtFhyo22Kingaku19B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku19B
        txtFhyo22Kingaku19C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku19C
        txtFhyo22Kingaku19D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku19D
        'ページ26
        ''「償却資産課税」に係る消費税額の計算
        txtFhyo22Kingaku20A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku20A
        txtFhyo22Kingaku20B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku20B
        txtFhyo22Kingaku20C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku20C
        txtFhyo22Kingaku20D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku20D

        'ページ27
        '課税売上げが5億円を超え又は課税売上割合が95％未満の場合に行う「課税売上げと非課税売上げに共通する課税仕入れ等の税額の計算」
        txtFhyo22Kingaku21A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku21A
        txtFhyo22Kingaku21B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku21B
        txtFhyo22Kingaku21C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku21C
        txtFhyo22Kingaku21D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku21D

        ' Row 22 follows the same split as row 9. A to C are registered with their Kbn columns,
        ' and D is a plain value.
        shzOverWriteControler.Add(txtFhyo22Kingaku22A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22AKbn)
        shzOverWriteControler.Add(txtFhyo22Kingaku22B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22BKbn)
        shzOverWriteControler.Add(txtFhyo22Kingaku22C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22CKbn)
        txtFhyo22Kingaku22D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku22D

        'ページ28
        ''調整対象固定資産に係る控除税額の調整の計算
        shzOverWriteControler.Add(txtFhyo22Kingaku23A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23A, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23AKbn)
        shzOverWriteControler.Add(txtFhyo22Kingaku23B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23B, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23BKbn)
        shzOverWriteControler.Add(txtFhyo22Kingaku23C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23CKbn)
        txtFhyo22Kingaku23D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku23D
        'ページ29
        ''仕入れに係る消費税の調整計算      再掲　(17欄－22欄)
        txtFhyo22Kingaku24A.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku24A
        ' Row 24 is the last plain block. After it, SetEnabledControl runs, and only then is 11C
        ' registered with the controller. That makes 11C the one controller field added after the
        ' enable pass, while every other registration comes before it.
        txtFhyo22Kingaku24B.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku24B
        txtFhyo22Kingaku24C.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku24C
        txtFhyo22Kingaku24D.DBValue = t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku24D


        'あ列の一定の場合に対する要件を反映
        Me.SetEnabledControl()

        ''経過措置の適用を受ける課税資産の譲渡等がある場合の控除対象仕入れに係る消費税額の計算
        shzOverWriteControler.Add(txtFhyo22Kingaku11C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku11C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku11C, t_ShzV272Fhyo2_2IppanRow.NFhyo2_2Kingaku11CKbn)

    End Sub

#End Region

End Class
