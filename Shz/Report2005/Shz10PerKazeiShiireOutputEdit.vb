' Fills the purchase-side page of the consumption tax form (form 10) from the data tables carried
' in an OutputInfoItem. OutputEdit picks one of two form templates from the filing-form code in
' the first T_ShzBase row. It then turns on layers for the report kind and calls PositionSetting
' and EditDataSet, and it closes the form in a Finally block. EditDataSet copies the first
' T_Shz10PerKazeiShiire row into named report fields. For many amounts it decides whether a zero
' prints as 0 or stays blank by checking whether related amounts are all zero.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 消費税の表を設定する：購入類（様式１０）
''' </summary>
Public Class Shz10PerKazeiShiireOutputEdit
  Inherits EditBase

  ''' <summary>
  ''' 消費税の表を設定する：購入類（様式１０）
  ''' </summary>
  Public Overrides Sub OutputEdit(report As EngineBase, info As OutputInfoItem)
    ' The Try/Finally pairs FormClose with the form-opening code, so closing happens even when
    ' reading data, layering or filling throws; any exception still propagates to the caller.
    Try
      Dim ShzBaseDataSet As New ShzBaseData
      ' Merging copies the T_ShzBase table into a typed dataset so the first row can be read
      ' through typed properties; if the table has no rows, T_ShzBase(0) throws.
      ShzBaseDataSet.Merge(info.Data.Tables("T_ShzBase"))
      ' Code "4" selects CorShz10PerKazeiShiire. Any other code is passed through NInt and
      ' compared with 5, so 5 or higher selects CorShzVR030KazeiShiire. A code below 4 opens
      ' neither template.
      If ShzBaseDataSet.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
        report.FormOpen("CorShz10PerKazeiShiire", False)
        'add 20170907
      ElseIf NInt("5") <= NInt(ShzBaseDataSet.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
        report.FormOpen("CorShzVR030KazeiShiire", False)

      End If

      ' Layer names are comma-separated. Every listed report kind shows A and B, Water adds E and
      ' Naibuhyo adds F. A report kind outside these three cases leaves the string empty when it
      ' reaches LayerSet.
      Dim Layer = String.Empty
      Select Case info.ReportSyurui
        Case ReportSyurui.Ichibuhyo
          Layer = "A,B"
        Case ReportSyurui.Water
          Layer = "A,B,E"
        Case ReportSyurui.Naibuhyo
          Layer = "A,B,F"
      End Select
      ' Layers are chosen before positions and field values are written to the open form.
      report.LayerSet(Layer)
      PositionSetting(report, info)
      EditDataSet(report, info)

    Finally
      ' FormClose runs on both normal and exceptional exit from the steps above.
      report.FormClose()
    End Try
  End Sub

  ''' <summary>
  ''' データセットの内容を編集する
  ''' </summary>
  ''' <param name="report">エンジンオブジェクト</param>
  ''' <param name="info">出力情報</param>
  Private Sub EditDataSet(report As EngineBase, info As OutputInfoItem)

    ' Only the T_Shz10PerKazeiShiire table of info.Data is merged into this typed dataset, and
    ' Using disposes it after the last field is written.
    Using dataSetItem As New Shz10PerKazeiShiireData

      'データセット構築
      dataSetItem.Merge(info.Data.Tables(dataSetItem.T_Shz10PerKazeiShiire.TableName))

      '氏名
      report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

      ' The taxable period is split into its era and its year string, which go to two separate
      ' fields.
      Dim kazeiKikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
      report.Text("Era", kazeiKikan.Era)
      report.Text("Nenbun", kazeiKikan.YearString)

      ' Only the first row is read, so the table must hold at least one row or this line throws.
      With dataSetItem.T_Shz10PerKazeiShiire(0)
        '購入類の課税仕入れ
        If .KazeiShiireKingaku1D = 0 AndAlso .KazeiShiireKingaku1E = 0 AndAlso .KazeiShiireKingaku1F = 0 Then
          report.Text("KazeiShiireKingaku1", RSetFormat(.KazeiShiireKingaku1, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku1", RSetFormat(.KazeiShiireKingaku1, "##,###,###,###,##0", 19))
        End If
        ' The D, E and F breakdowns of rows 1 to 3 always use the all-# pattern, so a zero part
        ' stays blank whatever the total holds.
        report.Text("KazeiShiireKingaku1D", RSetFormat(.KazeiShiireKingaku1D, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku1E", RSetFormat(.KazeiShiireKingaku1E, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku1F", RSetFormat(.KazeiShiireKingaku1F, "##,###,###,###,###", 19))

        ' Row 2 applies the same rule as row 1, deciding its total's format from its own D, E and
        ' F parts.
        If .KazeiShiireKingaku2D = 0 AndAlso .KazeiShiireKingaku2E = 0 AndAlso .KazeiShiireKingaku2F = 0 Then
          report.Text("KazeiShiireKingaku2", RSetFormat(.KazeiShiireKingaku2, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku2", RSetFormat(.KazeiShiireKingaku2, "##,###,###,###,##0", 19))
        End If
        report.Text("KazeiShiireKingaku2D", RSetFormat(.KazeiShiireKingaku2D, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku2E", RSetFormat(.KazeiShiireKingaku2E, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku2F", RSetFormat(.KazeiShiireKingaku2F, "##,###,###,###,###", 19))

        ' Row 3 follows the same rule on its own D, E and F parts.
        If .KazeiShiireKingaku3D = 0 AndAlso .KazeiShiireKingaku3E = 0 AndAlso .KazeiShiireKingaku3F = 0 Then
          report.Text("KazeiShiireKingaku3", RSetFormat(.KazeiShiireKingaku3, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku3", RSetFormat(.KazeiShiireKingaku3, "##,###,###,###,##0", 19))
        End If
        report.Text("KazeiShiireKingaku3D", RSetFormat(.KazeiShiireKingaku3D, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku3E", RSetFormat(.KazeiShiireKingaku3E, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku3F", RSetFormat(.KazeiShiireKingaku3F, "##,###,###,###,###", 19))

        '購入類の控除対象外
        report.Text("KazeiShiireShotokuName", .KazeiShiireShotokuName)
        ' Rows 4 and 5, their D, E and F parts, and the KazeiShiireShotokuName text field are
        ' printed with no dependence on other rows, so zeros are left blank.
        report.Text("KazeiShiireKingaku4", RSetFormat(.KazeiShiireKingaku4, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku4D", RSetFormat(.KazeiShiireKingaku4D, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku4E", RSetFormat(.KazeiShiireKingaku4E, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku4F", RSetFormat(.KazeiShiireKingaku4F, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku5", RSetFormat(.KazeiShiireKingaku5, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku5D", RSetFormat(.KazeiShiireKingaku5D, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku5E", RSetFormat(.KazeiShiireKingaku5E, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku5F", RSetFormat(.KazeiShiireKingaku5F, "##,###,###,###,###", 19))

        ' Row 6 and each of its D, E and F columns print 0 when row 4 or row 5 in the same column
        ' is nonzero. For example, if 4E is 300 and 6E is 0, 6E shows "0" rather than a blank.
        If .KazeiShiireKingaku4 = 0 AndAlso .KazeiShiireKingaku5 = 0 Then
          report.Text("KazeiShiireKingaku6", RSetFormat(.KazeiShiireKingaku6, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku6", RSetFormat(.KazeiShiireKingaku6, "##,###,###,###,##0", 19))
        End If
        If .KazeiShiireKingaku4D = 0 AndAlso .KazeiShiireKingaku5D = 0 Then
          report.Text("KazeiShiireKingaku6D", RSetFormat(.KazeiShiireKingaku6D, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku6D", RSetFormat(.KazeiShiireKingaku6D, "##,###,###,###,##0", 19))
        End If
        If .KazeiShiireKingaku4E = 0 AndAlso .KazeiShiireKingaku5E = 0 Then
          report.Text("KazeiShiireKingaku6E", RSetFormat(.KazeiShiireKingaku6E, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku6E", RSetFormat(.KazeiShiireKingaku6E, "##,###,###,###,##0", 19))
        End If
        If .KazeiShiireKingaku4F = 0 AndAlso .KazeiShiireKingaku5F = 0 Then
          report.Text("KazeiShiireKingaku6F", RSetFormat(.KazeiShiireKingaku6F, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku6F", RSetFormat(.KazeiShiireKingaku6F, "##,###,###,###,##0", 19))
        End If

        '購入類の合計

        report.Text("KazeiShiireKingaku7", RSetFormat(.KazeiShiireKingaku7, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku7D", RSetFormat(.KazeiShiireKingaku7D, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku7E", RSetFormat(.KazeiShiireKingaku7E, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku7F", RSetFormat(.KazeiShiireKingaku7F, "##,###,###,###,###", 19))

        ' Like row 7 above, row 8 and its D, E and F parts always leave zeros blank.
        report.Text("KazeiShiireKingaku8", RSetFormat(.KazeiShiireKingaku8, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku8D", RSetFormat(.KazeiShiireKingaku8D, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku8E", RSetFormat(.KazeiShiireKingaku8E, "##,###,###,###,###", 19))
        report.Text("KazeiShiireKingaku8F", RSetFormat(.KazeiShiireKingaku8F, "##,###,###,###,###", 19))

        ' Row 9 in each column depends on rows 7 and 8 in that column, in the same way row 6
        ' depends on rows 4 and 5.
        If .KazeiShiireKingaku7 = 0 AndAlso .KazeiShiireKingaku8 = 0 Then
          report.Text("KazeiShiireKingaku9", RSetFormat(.KazeiShiireKingaku9, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku9", RSetFormat(.KazeiShiireKingaku9, "##,###,###,###,##0", 19))
        End If

        If .KazeiShiireKingaku7D = 0 AndAlso .KazeiShiireKingaku8D = 0 Then
          report.Text("KazeiShiireKingaku9D", RSetFormat(.KazeiShiireKingaku9D, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku9D", RSetFormat(.KazeiShiireKingaku9D, "##,###,###,###,##0", 19))
        End If
        If .KazeiShiireKingaku7E = 0 AndAlso .KazeiShiireKingaku8E = 0 Then
          report.Text("KazeiShiireKingaku9E", RSetFormat(.KazeiShiireKingaku9E, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku9E", RSetFormat(.KazeiShiireKingaku9E, "##,###,###,###,##0", 19))
        End If
        If .KazeiShiireKingaku7F = 0 AndAlso .KazeiShiireKingaku8F = 0 Then
          report.Text("KazeiShiireKingaku9F", RSetFormat(.KazeiShiireKingaku9F, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku9F", RSetFormat(.KazeiShiireKingaku9F, "##,###,###,###,##0", 19))
        End If

        ' Row 10 and each of its columns print 0 when any of rows 1, 2, 3, 6 or 9 in that column
        ' is nonzero. A zero is left blank only when all five are zero. These checks read the
        ' stored amounts, not what was printed for them.
        If .KazeiShiireKingaku1 = 0 AndAlso .KazeiShiireKingaku2 = 0 AndAlso .KazeiShiireKingaku3 = 0 AndAlso
         .KazeiShiireKingaku6 = 0 AndAlso .KazeiShiireKingaku9 = 0 Then
          report.Text("KazeiShiireKingaku10", RSetFormat(.KazeiShiireKingaku10, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku10", RSetFormat(.KazeiShiireKingaku10, "##,###,###,###,##0", 19))
        End If

        If .KazeiShiireKingaku1D = 0 AndAlso .KazeiShiireKingaku2D = 0 AndAlso .KazeiShiireKingaku3D = 0 AndAlso
         .KazeiShiireKingaku6D = 0 AndAlso .KazeiShiireKingaku9D = 0 Then
          report.Text("KazeiShiireKingaku10D", RSetFormat(.KazeiShiireKingaku10D, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku10D", RSetFormat(.KazeiShiireKingaku10D, "##,###,###,###,##0", 19))
        End If
        If .KazeiShiireKingaku1E = 0 AndAlso .KazeiShiireKingaku2E = 0 AndAlso .KazeiShiireKingaku3E = 0 AndAlso
         .KazeiShiireKingaku6E = 0 AndAlso .KazeiShiireKingaku9E = 0 Then
          report.Text("KazeiShiireKingaku10E", RSetFormat(.KazeiShiireKingaku10E, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku10E", RSetFormat(.KazeiShiireKingaku10E, "##,###,###,###,##0", 19))
        End If
        If .KazeiShiireKingaku1F = 0 AndAlso .KazeiShiireKingaku2F = 0 AndAlso .KazeiShiireKingaku3F = 0 AndAlso
         .KazeiShiireKingaku6F = 0 AndAlso .KazeiShiireKingaku9F = 0 Then
          report.Text("KazeiShiireKingaku10F", RSetFormat(.KazeiShiireKingaku10F, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku10F", RSetFormat(.KazeiShiireKingaku10F, "##,###,###,###,##0", 19))
        End If

        '特別控除税額
        report.Text("KazeiShiireZeikomi11", RSetFormat(.KazeiShiireZeikomi11, "##,###,###,###,###", 19))
        ' KazeiShiireZeikomi11 always uses the all-# pattern. Its companion KazeiShiireKingaku11
        ' prints 0 only when Zeikomi11 is nonzero. For example, Zeikomi11=1000 with Kingaku11=0
        ' prints "0", while both at zero leave both fields blank.
        If .KazeiShiireZeikomi11 = 0 Then
          report.Text("KazeiShiireKingaku11", RSetFormat(.KazeiShiireKingaku11, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku11", RSetFormat(.KazeiShiireKingaku11, "##,###,###,###,##0", 19))
        End If

        '差引税額
        report.Text("KazeiShiireZeikomi12", RSetFormat(.KazeiShiireZeikomi12, "##,###,###,###,###", 19))
        ' Row 12 uses the same pairing, with KazeiShiireZeikomi12 deciding whether a zero
        ' KazeiShiireKingaku12 prints.
        If .KazeiShiireZeikomi12 = 0 Then
          report.Text("KazeiShiireKingaku12", RSetFormat(.KazeiShiireKingaku12, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku12", RSetFormat(.KazeiShiireKingaku12, "##,###,###,###,##0", 19))
        End If

        '譲渡割額
        report.Text("KazeiShiireZeikomi13", RSetFormat(.KazeiShiireZeikomi13, "##,###,###,###,###", 19))
        ' Row 13 uses the same pairing and is the last field written before the typed dataset is
        ' disposed.
        If .KazeiShiireZeikomi13 = 0 Then
          report.Text("KazeiShiireKingaku13", RSetFormat(.KazeiShiireKingaku13, "##,###,###,###,###", 19))
          'add 20170110 消費税申告書（一般用）の誤った修正
        Else
          report.Text("KazeiShiireKingaku13", RSetFormat(.KazeiShiireKingaku13, "##,###,###,###,##0", 19))
        End If


      End With
    End Using
  End Sub
End Class
