' Fills one report form with a name, an era and year, and a grid of amounts taken from a single
' data row. OutputEdit opens the form, switches on layers chosen from info.ReportSyurui, runs
' PositionSetting and then EditDataSet, and closes the form whether or not these steps throw.
' EditDataSet copies the typed table out of info.Data and writes each cell of its first row
' through RSetFormat. For each cell it picks one of two patterns: one that leaves zero blank, or
' one that prints 0 when related cells hold amounts. IsCheckKomokuInput backs the row-14 cells by
' scanning one column letter across rows 5 to 13 for any nonzero amount.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR060KazeiFudosanData.T_ShzVR060KazeiFudosanRow

''' <summary>
''' Holds no per-call state beyond the constants, and each OutputEdit call builds and disposes its
''' own dataset.
''' </summary>
Public Class ShzVR060KazeiFudosanOutputEdit
  Inherits EditBase

  ' レイアウト用の項目のプレフィックス
  Private Const cmnColName As String = "FudosanKazei"
  ' レイアウト用の項目のサフィックス
  Private Const colNameA As String = "A"
  ''' <summary>
  ''' colNameA, colNameB and colNameE are also joined as layer names in OutputEdit, so changing
  ''' their values changes which layers are switched on.
  ''' </summary>
  Private Const colNameB As String = "B"
  Private Const colNameD As String = "D"
  Private Const colNameE As String = "E"
  Private Const colNameG As String = "G"


  Public Sub New()

  End Sub
  ''' <summary>
  ''' Entry point for one output: the form must be open before LayerSet, PositionSetting and the
  ''' Text calls in EditDataSet, because all of them act on it.
  ''' </summary>
  Public Overrides Sub OutputEdit( _
        ByVal report As EngineBase, _
        ByVal info As OutputInfoItem)
    ' Pairs with FormOpen below: the Finally block closes the form even when layer setup or data
    ' filling throws, and the exception still reaches the caller.
    Try
      '様式様式の構造をセットする
      report.FormOpen("CorShzVR060KazeiKeisanFudosan", False)

      'レイヤーセット
      Dim outputLayer As String = String.Empty
      ' The layer list is a comma-joined string; for example, RST_2 gives "A,B,E". A ReportSyurui
      ' value outside these three cases leaves the string empty, and that empty string is still
      ' passed to LayerSet.
      Select Case info.ReportSyurui
        Case ReportSyurui.RST_1
          outputLayer = colNameA + "," + colNameB
        Case ReportSyurui.RST_2
          outputLayer = colNameA + "," + colNameB + "," + colNameE
        Case ReportSyurui.RST_3
          ' The third layer here is the literal "F", not one of the suffix constants.
          outputLayer = colNameA + "," + colNameB + "," + "F"
      End Select
      report.LayerSet(outputLayer)
      ' Runs after the layers are set and before any text is written, with the same info that
      ' EditDataSet receives.
      Me.PositionSetting(report, info)

      Me.EditDataSet(report, info)

    Finally
      report.FormClose()
    End Try
  End Sub

  ''' <summary>
  ''' Writes every text field of the form. The typed dataset lives only for this call, and Using
  ''' disposes it on both success and failure.
  ''' </summary>
  Private Sub EditDataSet(ByVal report As EngineBase, ByVal info As OutputInfoItem)
    Using fudosanKazeiVR060data As New ShzVR060KazeiFudosanData
      Try
        ' Only the table whose name matches the typed table is merged, so later reads go through
        ' typed columns rather than through info.Data directly.
        fudosanKazeiVR060data.Merge(info.Data.Tables(fudosanKazeiVR060data.T_ShzVR060KazeiFudosan.TableName))

        ' Name, era and year come from shared helpers that read the whole info.Data, not the
        ' merged copy.
        report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

        Dim KazeiKikan As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(Me.UserContext, info.Data)
        report.Text("Era", KazeiKikan.Era)
        report.Text("Nenbun", KazeiKikan.YearString)

        ' Every amount comes from the first row, so the table must hold at least one row; an empty
        ' table makes this indexer throw. The pattern ending in ##0 keeps a digit for a zero
        ' value, while the all-# pattern leaves zero blank. Each width argument is 19.
        With fudosanKazeiVR060data.T_ShzVR060KazeiFudosan(0)
          report.Text("FudosanKazei1A", RSetFormat(.FudosanKazei1A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei1B", RSetFormat(.FudosanKazei1B, "##,###,###,###,###", 19))
          ' Derived cells print 0 only when their inputs hold something. For example, with 1A = 0
          ' and 1B = 0, 1C uses the blank pattern; with 1A = 1,200, a 1C of 0 prints as "0".
          If .FudosanKazei1A = 0 AndAlso .FudosanKazei1B = 0 Then
            report.Text("FudosanKazei1C", RSetFormat(.FudosanKazei1C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei1C", RSetFormat(.FudosanKazei1C, "##,###,###,###,##0", 19))
          End If
          ' 1F is judged by 1C alone, not by 1A or 1B.
          If .FudosanKazei1C = 0 Then
            report.Text("FudosanKazei1F", RSetFormat(.FudosanKazei1F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei1F", RSetFormat(.FudosanKazei1F, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei2A", RSetFormat(.FudosanKazei2A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei2B", RSetFormat(.FudosanKazei2B, "##,###,###,###,###", 19))
          If .FudosanKazei2A = 0 AndAlso .FudosanKazei2B = 0 Then
            report.Text("FudosanKazei2C", RSetFormat(.FudosanKazei2C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei2C", RSetFormat(.FudosanKazei2C, "##,###,###,###,##0", 19))
          End If
          If .FudosanKazei2C = 0 Then
            report.Text("FudosanKazei2F", RSetFormat(.FudosanKazei2F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei2F", RSetFormat(.FudosanKazei2F, "##,###,###,###,##0", 19))
          End If
          ' Name fields go through RemoveSpace instead of a numeric pattern.
          report.Text("FudosanKazeiName3", RemoveSpace(.FudosanKazeiName3))
          report.Text("FudosanKazei3A", RSetFormat(.FudosanKazei3A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei3B", RSetFormat(.FudosanKazei3B, "##,###,###,###,###", 19))
          If .FudosanKazei3A = 0 AndAlso .FudosanKazei3B = 0 Then
            report.Text("FudosanKazei3C", RSetFormat(.FudosanKazei3C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei3C", RSetFormat(.FudosanKazei3C, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei3D", RSetFormat(.FudosanKazei3D, "##,###,###,###,###", 19))
          If .FudosanKazei3C = 0 AndAlso .FudosanKazei3D = 0 Then
            report.Text("FudosanKazei3F", RSetFormat(.FudosanKazei3F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei3F", RSetFormat(.FudosanKazei3F, "##,###,###,###,##0", 19))
          End If
          ' The row-4 cells combine rows 1 to 3: 4A shows 0 unless 1A, 2A and 3A are all zero, and
          ' 4B checks 1B, 2B and 3B in the same way.
          If .FudosanKazei1A = 0 AndAlso .FudosanKazei2A = 0 AndAlso .FudosanKazei3A = 0 Then
            report.Text("FudosanKazei4A", RSetFormat(.FudosanKazei4A, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei4A", RSetFormat(.FudosanKazei4A, "##,###,###,###,##0", 19))
          End If
          If .FudosanKazei1B = 0 AndAlso .FudosanKazei2B = 0 AndAlso .FudosanKazei3B = 0 Then
            report.Text("FudosanKazei4B", RSetFormat(.FudosanKazei4B, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei4B", RSetFormat(.FudosanKazei4B, "##,###,###,###,##0", 19))
          End If
          If .FudosanKazei4A = 0 AndAlso .FudosanKazei4B = 0 Then
            report.Text("FudosanKazei4C", RSetFormat(.FudosanKazei4C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei4C", RSetFormat(.FudosanKazei4C, "##,###,###,###,##0", 19))
          End If
          ' 4D depends only on 3D, the only D amount in rows 1 to 3.
          If .FudosanKazei3D = 0 Then
            report.Text("FudosanKazei4D", RSetFormat(.FudosanKazei4D, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei4D", RSetFormat(.FudosanKazei4D, "##,###,###,###,##0", 19))
          End If
          If .FudosanKazei4C = 0 AndAlso .FudosanKazei4D = 0 Then
            report.Text("FudosanKazei4F", RSetFormat(.FudosanKazei4F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei4F", RSetFormat(.FudosanKazei4F, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei5A", RSetFormat(.FudosanKazei5A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei5B", RSetFormat(.FudosanKazei5B, "##,###,###,###,###", 19))
          If .FudosanKazei5A = 0 AndAlso .FudosanKazei5B = 0 Then
            report.Text("FudosanKazei5C", RSetFormat(.FudosanKazei5C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei5C", RSetFormat(.FudosanKazei5C, "##,###,###,###,##0", 19))
          End If
          ' 5F also counts 5G as an input, so 5F prints 0 when only 5G holds an amount.
          If .FudosanKazei5C = 0 AndAlso .FudosanKazei5G = 0 Then
            report.Text("FudosanKazei5F", RSetFormat(.FudosanKazei5F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei5F", RSetFormat(.FudosanKazei5F, "##,###,###,###,##0", 19))
          End If
          ' 5G is written after 5F is judged, and always with the pattern that blanks zero.
          report.Text("FudosanKazei5G", RSetFormat(.FudosanKazei5G, "##,###,###,###,###", 19))
          report.Text("FudosanKazei6A", RSetFormat(.FudosanKazei6A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei6B", RSetFormat(.FudosanKazei6B, "##,###,###,###,###", 19))
          report.Text("FudosanKazei7A", RSetFormat(.FudosanKazei7A, "##,###,###,###,###", 19))
          ' Row 7 has no B cell, so 7C is judged by 7A alone.
          If .FudosanKazei7A = 0 Then
            report.Text("FudosanKazei7C", RSetFormat(.FudosanKazei7C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei7C", RSetFormat(.FudosanKazei7C, "##,###,###,###,##0", 19))
          End If
          If .FudosanKazei7C = 0 AndAlso .FudosanKazei7G = 0 Then
            report.Text("FudosanKazei7F", RSetFormat(.FudosanKazei7F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei7F", RSetFormat(.FudosanKazei7F, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei7G", RSetFormat(.FudosanKazei7G, "##,###,###,###,###", 19))
          ' Rows 8 and 9 always use the pattern that blanks zero, whatever the other cells hold.
          report.Text("FudosanKazei8A", RSetFormat(.FudosanKazei8A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei8B", RSetFormat(.FudosanKazei8B, "##,###,###,###,###", 19))
          report.Text("FudosanKazei9A", RSetFormat(.FudosanKazei9A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei9B", RSetFormat(.FudosanKazei9B, "##,###,###,###,###", 19))
          report.Text("FudosanKazei10A", RSetFormat(.FudosanKazei10A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei10B", RSetFormat(.FudosanKazei10B, "##,###,###,###,###", 19))
          If .FudosanKazei10A = 0 AndAlso .FudosanKazei10B = 0 Then
            report.Text("FudosanKazei10C", RSetFormat(.FudosanKazei10C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei10C", RSetFormat(.FudosanKazei10C, "##,###,###,###,##0", 19))
          End If
          ' Rows 10 and 11 follow the row-5 rule: C is judged by A and B, and F by C together with
          ' G.
          If .FudosanKazei10C = 0 AndAlso .FudosanKazei10G = 0 Then
            report.Text("FudosanKazei10F", RSetFormat(.FudosanKazei10F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei10F", RSetFormat(.FudosanKazei10F, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei10G", RSetFormat(.FudosanKazei10G, "##,###,###,###,###", 19))

          report.Text("FudosanKazei11A", RSetFormat(.FudosanKazei11A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei11B", RSetFormat(.FudosanKazei11B, "##,###,###,###,###", 19))
          If .FudosanKazei11A = 0 AndAlso .FudosanKazei11B = 0 Then
            report.Text("FudosanKazei11C", RSetFormat(.FudosanKazei11C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei11C", RSetFormat(.FudosanKazei11C, "##,###,###,###,##0", 19))
          End If
          If .FudosanKazei11C = 0 AndAlso .FudosanKazei11G = 0 Then
            report.Text("FudosanKazei11F", RSetFormat(.FudosanKazei11F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei11F", RSetFormat(.FudosanKazei11F, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei11G", RSetFormat(.FudosanKazei11G, "##,###,###,###,###", 19))
          report.Text("FudosanKazeiName12", RemoveSpace(.FudosanKazeiName12))
          report.Text("FudosanKazei12A", RSetFormat(.FudosanKazei12A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei12B", RSetFormat(.FudosanKazei12B, "##,###,###,###,###", 19))
          If .FudosanKazei12A = 0 AndAlso .FudosanKazei12B = 0 Then
            report.Text("FudosanKazei12C", RSetFormat(.FudosanKazei12C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei12C", RSetFormat(.FudosanKazei12C, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei12D", RSetFormat(.FudosanKazei12D, "##,###,###,###,###", 19))
          report.Text("FudosanKazei12E", RSetFormat(.FudosanKazei12E, "##,###,###,###,###", 19))
          ' 12F shows 0 if any of 12C, 12D, 12E or 12G is nonzero; 12D and 12E themselves always
          ' use the blank pattern.
          If .FudosanKazei12C = 0 AndAlso .FudosanKazei12D = 0 AndAlso _
             .FudosanKazei12E = 0 AndAlso _
              .FudosanKazei12G = 0 Then
            report.Text("FudosanKazei12F", RSetFormat(.FudosanKazei12F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei12F", RSetFormat(.FudosanKazei12F, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei12G", RSetFormat(.FudosanKazei12G, "##,###,###,###,###", 19))
          report.Text("FudosanKazei13A", RSetFormat(.FudosanKazei13A, "##,###,###,###,###", 19))
          report.Text("FudosanKazei13B", RSetFormat(.FudosanKazei13B, "##,###,###,###,###", 19))
          If .FudosanKazei13A = 0 AndAlso .FudosanKazei13B = 0 Then
            report.Text("FudosanKazei13C", RSetFormat(.FudosanKazei13C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei13C", RSetFormat(.FudosanKazei13C, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei13D", RSetFormat(.FudosanKazei13D, "##,###,###,###,###", 19))
          report.Text("FudosanKazei13E", RSetFormat(.FudosanKazei13E, "##,###,###,###,###", 19))
          If .FudosanKazei13C = 0 AndAlso .FudosanKazei13D = 0 AndAlso _
             .FudosanKazei13E = 0 AndAlso _
              .FudosanKazei13G = 0 Then
            report.Text("FudosanKazei13F", RSetFormat(.FudosanKazei13F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei13F", RSetFormat(.FudosanKazei13F, "##,###,###,###,##0", 19))
          End If
          report.Text("FudosanKazei13G", RSetFormat(.FudosanKazei13G, "##,###,###,###,###", 19))
          ' Unlike the earlier rows, the row-14 input cells are not judged by their own values:
          ' each shows 0 when the same column letter holds a nonzero amount anywhere in rows 5 to
          ' 13.
          If Not IsCheckKomokuInput(fudosanKazeiVR060data, "A") Then
            report.Text("FudosanKazei14A", RSetFormat(.FudosanKazei14A, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei14A", RSetFormat(.FudosanKazei14A, "##,###,###,###,##0", 19))
          End If
          If Not IsCheckKomokuInput(fudosanKazeiVR060data, "B") Then
            report.Text("FudosanKazei14B", RSetFormat(.FudosanKazei14B, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei14B", RSetFormat(.FudosanKazei14B, "##,###,###,###,##0", 19))
          End If
          ' 14C, by contrast, checks the values of 14A and 14B directly, so the two ways of
          ' judging sit side by side in row 14.
          If .FudosanKazei14A = 0 AndAlso .FudosanKazei14B = 0 Then
            report.Text("FudosanKazei14C", RSetFormat(.FudosanKazei14C, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei14C", RSetFormat(.FudosanKazei14C, "##,###,###,###,##0", 19))
          End If
          If Not IsCheckKomokuInput(fudosanKazeiVR060data, "D") Then
            report.Text("FudosanKazei14D", RSetFormat(.FudosanKazei14D, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei14D", RSetFormat(.FudosanKazei14D, "##,###,###,###,##0", 19))
          End If
          If Not IsCheckKomokuInput(fudosanKazeiVR060data, "E") Then
            report.Text("FudosanKazei14E", RSetFormat(.FudosanKazei14E, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei14E", RSetFormat(.FudosanKazei14E, "##,###,###,###,##0", 19))
          End If
          If .FudosanKazei14C = 0 AndAlso .FudosanKazei14D = 0 AndAlso _
             .FudosanKazei14E = 0 AndAlso _
              .FudosanKazei14G = 0 Then
            report.Text("FudosanKazei14F", RSetFormat(.FudosanKazei14F, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei14F", RSetFormat(.FudosanKazei14F, "##,###,###,###,##0", 19))
          End If
          ' 14G is judged after 14F has already used 14G's value as one of its inputs.
          If Not IsCheckKomokuInput(fudosanKazeiVR060data, "G") Then
            report.Text("FudosanKazei14G", RSetFormat(.FudosanKazei14G, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei14G", RSetFormat(.FudosanKazei14G, "##,###,###,###,##0", 19))
          End If

          ' 15A combines the row-4 and row-14 totals and shows 0 when either one is nonzero.
          If _
             .FudosanKazei4A = 0 AndAlso _
             .FudosanKazei14A = 0 Then
            report.Text("FudosanKazei15A", RSetFormat(.FudosanKazei15A, "##,###,###,###,###", 19))
          Else
            report.Text("FudosanKazei15A", RSetFormat(.FudosanKazei15A, "##,###,###,###,##0", 19))

          End If
        End With

      Catch ex As Exception
        ' Rethrows the same exception unchanged after Using has disposed the dataset, and the
        ' caller's Finally then closes the form.
        Throw
      End Try
    End Using

  End Sub

  ''' <summary>
  ''' Returns True if any column named with the common prefix, a row number from 5 to 13 and colName
  ''' holds a nonzero amount in the first row. Public, and relies on the caller having merged data
  ''' with at least one row.
  ''' </summary>
  Public Function IsCheckKomokuInput(ByVal fudosanKazeiVR060Data As ShzVR060KazeiFudosanData, ByVal colName As String) As Boolean

    Dim targetColName As String
    ' For colName "A", the names checked run from "FudosanKazei5A" to "FudosanKazei13A", built
    ' from cmnColName, the index and the suffix.
    For index As Integer = 5 To 13
      targetColName = cmnColName & NStr(index) & colName
      ' Names missing from the table are skipped rather than looked up, so a letter that some rows
      ' lack still works.
      If fudosanKazeiVR060Data.T_ShzVR060KazeiFudosan.Columns.Contains(targetColName) Then
        ' Stops at the first nonzero amount; the sign does not matter, only whether the converted
        ' value differs from zero.
        If NDec(fudosanKazeiVR060Data.T_ShzVR060KazeiFudosan(0)(targetColName)) <> 0 Then
          Return True
        End If
      End If

    Next
    ' Reached when every existing column in the range is zero, or when none of the names exist.
    Return False

  End Function

End Class
