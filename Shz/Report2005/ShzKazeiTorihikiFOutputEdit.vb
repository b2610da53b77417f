' Prints one record onto a fixed form. The incoming DataSet is merged into a typed dataset and its
' first row is taken. If the table is empty, a new row that is not added to the table is used
' instead, so the form still prints with empty values. The form is then opened and its layers are
' chosen, the position is set, and the name, era, year and each numbered amount are written. The
' close call sits in a Finally block, so it runs once writing starts, whether or not a write
' throws.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class ShzKazeiTorihikiFOutputEdit
   Inherits EditBase

   Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)

      ' info.Data is read again below for the name and the period, so the untyped set stays in use
      ' alongside the typed copy.
      Dim dsData As DataSet = info.Data

      ' Merge copies rows into the typed tables whose names match, which lets the fields below be
      ' read by column name on a typed row.
      Dim dsShzData As New ShzFudosanKazeiData
      dsShzData.Merge(dsData)

      Dim drID As ShzFudosanKazeiData.T_ShzFudosanKazeiRow
      ' Only the first row is printed; any further rows in the table are ignored.
      If 0 < dsShzData.T_ShzFudosanKazei.Count() Then
         drID = dsShzData.T_ShzFudosanKazei(0)
      Else
         ' NewT_ShzFudosanKazeiRow builds a row against the table schema without adding it, so
         ' every later field read sees that row's initial column values.
         drID = dsShzData.T_ShzFudosanKazei.NewT_ShzFudosanKazeiRow()
      End If

' The print kind decides the layer set. Jissi adds layers according to the report kind, while
' Zendenpei prints layer A alone. Both open the same form name, and the False argument is passed
' identically in both cases.
Select Case ReportCommonInfo.Instance.PrintSyurui
   Case PrintSyurui.Jissi
      Report.FormOpen("CORZA05F", False)

      ' Prev and Ato share layers A and B. Honki adds E and Hima adds F, so each of these two
      ' report kinds shows one extra layer on top of A and B.
      Select Case info.ReportSyurui
         Case ReportSyurui.Prev, ReportSyurui.Ato
            Report.LayerSet("A,B")
         Case ReportSyurui.Honki
            Report.LayerSet("A,B,E")
         Case ReportSyurui.Hima
            Report.LayerSet("A,B,F")
      End Select

   Case PrintSyurui.Zendenpei
      Report.FormOpen("CORZA05F", False)
      Report.LayerSet("A")

End Select

      '位置調整
      PositionSetting(Report, info)

      ' Only the writes from here on are covered by the Finally close. FormOpen and
      ' PositionSetting run before the Try.
      Try

         ' The name comes from the raw DataSet rather than from the typed row, so it prints even
         ' when the typed table has no rows.
         Report.Text("Name", ShzReportCommon.GetOutputShimei(info.Data))

   ' The period is split into an era part and a year string, which go to two separate form fields.
   Dim KikanStr As JapaneseEra = ShzReportCommon.GetOutputKazeiKikan(UserContext, info.Data)
   Report.Text("Era", KikanStr.Era)
   Report.Text("Nenbun", KikanStr.YearString)

   If drID IsNot Nothing Then

      With drID
         ' Each numbered line follows the same pattern: the A and B amounts print with an all-#
         ' pattern, so zero prints as blank, and 1234567 prints as "1,234,567". The pattern has no
         ' decimal digits, so any fraction is rounded away.
         Dim FudosanKazei1A As Decimal = ShzNullReplace.NDec(!FudosanKazei1A, False)
         Dim FudosanKazei1B As Decimal = ShzNullReplace.NDec(!FudosanKazei1B, False)
         Dim FudosanKazei1C As Decimal = ShzNullReplace.NDec(!FudosanKazei1C, False)
         Report.Text("FudosanKazei1A", Format(FudosanKazei1A, "##,###,###,###,###"))
         Report.Text("FudosanKazei1B", Format(FudosanKazei1B, "##,###,###,###,###"))
         ' The C amount prints blank only when both A and B are zero. If either is nonzero, the
         ' pattern ends in 0, so a zero C shows as "0". For example, A=500, B=0, C=0 prints "500",
         ' blank, "0".
         If ShzNullReplace.NDec(!FudosanKazei1A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei1B, False) = 0 Then
            Report.Text("FudosanKazei1C", Format(FudosanKazei1C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei1C", Format(FudosanKazei1C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei2A As Decimal = ShzNullReplace.NDec(!FudosanKazei2A, False)
         Dim FudosanKazei2B As Decimal = ShzNullReplace.NDec(!FudosanKazei2B, False)
         Dim FudosanKazei2C As Decimal = ShzNullReplace.NDec(!FudosanKazei2C, False)
         Report.Text("FudosanKazei2A", Format(FudosanKazei2A, "##,###,###,###,###"))
         Report.Text("FudosanKazei2B", Format(FudosanKazei2B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei2A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei2B, False) = 0 Then
            Report.Text("FudosanKazei2C", Format(FudosanKazei2C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei2C", Format(FudosanKazei2C, "##,###,###,###,##0"))
         End If

         Report.Text("FudosanKazeiName3", !FudosanKazeiName3)

         Dim FudosanKazei3A As Decimal = ShzNullReplace.NDec(!FudosanKazei3A, False)
         Dim FudosanKazei3B As Decimal = ShzNullReplace.NDec(!FudosanKazei3B, False)
         Dim FudosanKazei3C As Decimal = ShzNullReplace.NDec(!FudosanKazei3C, False)
         Report.Text("FudosanKazei3A", Format(FudosanKazei3A, "##,###,###,###,###"))
         Report.Text("FudosanKazei3B", Format(FudosanKazei3B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei3A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei3B, False) = 0 Then
            Report.Text("FudosanKazei3C", Format(FudosanKazei3C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei3C", Format(FudosanKazei3C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei4A As Decimal = ShzNullReplace.NDec(!FudosanKazei4A, False)
         Dim FudosanKazei4B As Decimal = ShzNullReplace.NDec(!FudosanKazei4B, False)
         Dim FudosanKazei4C As Decimal = ShzNullReplace.NDec(!FudosanKazei4C, False)
         Report.Text("FudosanKazei4A", Format(FudosanKazei4A, "##,###,###,###,###"))
         Report.Text("FudosanKazei4B", Format(FudosanKazei4B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei4A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei4B, False) = 0 Then
            Report.Text("FudosanKazei4C", Format(FudosanKazei4C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei4C", Format(FudosanKazei4C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei5A As Decimal = ShzNullReplace.NDec(!FudosanKazei5A, False)
         Dim FudosanKazei5B As Decimal = ShzNullReplace.NDec(!FudosanKazei5B, False)
         Dim FudosanKazei5C As Decimal = ShzNullReplace.NDec(!FudosanKazei5C, False)
         Report.Text("FudosanKazei5A", Format(FudosanKazei5A, "##,###,###,###,###"))
         Report.Text("FudosanKazei5B", Format(FudosanKazei5B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei5A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei5B, False) = 0 Then
            Report.Text("FudosanKazei5C", Format(FudosanKazei5C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei5C", Format(FudosanKazei5C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei6A As Decimal = ShzNullReplace.NDec(!FudosanKazei6A, False)
         Dim FudosanKazei6B As Decimal = ShzNullReplace.NDec(!FudosanKazei6B, False)
         Report.Text("FudosanKazei6A", Format(FudosanKazei6A, "##,###,###,###,###"))
         Report.Text("FudosanKazei6B", Format(FudosanKazei6B, "##,###,###,###,###"))

         Dim FudosanKazei7A As Decimal = ShzNullReplace.NDec(!FudosanKazei7A, False)
         Dim FudosanKazei7C As Decimal = ShzNullReplace.NDec(!FudosanKazei7C, False)
         Report.Text("FudosanKazei7A", Format(FudosanKazei7A, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei7A, False) = 0 Then
            Report.Text("FudosanKazei7C", Format(FudosanKazei7C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei7C", Format(FudosanKazei7C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei8A As Decimal = ShzNullReplace.NDec(!FudosanKazei8A, False)
         Dim FudosanKazei8B As Decimal = ShzNullReplace.NDec(!FudosanKazei8B, False)
         Report.Text("FudosanKazei8A", Format(FudosanKazei8A, "##,###,###,###,###"))
         Report.Text("FudosanKazei8B", Format(FudosanKazei8B, "##,###,###,###,###"))

         Dim FudosanKazei9A As Decimal = ShzNullReplace.NDec(!FudosanKazei9A, False)
         Dim FudosanKazei9B As Decimal = ShzNullReplace.NDec(!FudosanKazei9B, False)
         Report.Text("FudosanKazei9A", Format(FudosanKazei9A, "##,###,###,###,###"))
         Report.Text("FudosanKazei9B", Format(FudosanKazei9B, "##,###,###,###,###"))

         Dim FudosanKazei10A As Decimal = ShzNullReplace.NDec(!FudosanKazei10A, False)
         Dim FudosanKazei10B As Decimal = ShzNullReplace.NDec(!FudosanKazei10B, False)
         Dim FudosanKazei10C As Decimal = ShzNullReplace.NDec(!FudosanKazei10C, False)
         Report.Text("FudosanKazei10A", Format(FudosanKazei10A, "##,###,###,###,###"))
         Report.Text("FudosanKazei10B", Format(FudosanKazei10B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei10A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei10B, False) = 0 Then
            Report.Text("FudosanKazei10C", Format(FudosanKazei10C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei10C", Format(FudosanKazei10C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei11A As Decimal = ShzNullReplace.NDec(!FudosanKazei11A, False)
         Dim FudosanKazei11B As Decimal = ShzNullReplace.NDec(!FudosanKazei11B, False)
         Dim FudosanKazei11C As Decimal = ShzNullReplace.NDec(!FudosanKazei11C, False)
         Report.Text("FudosanKazei11A", Format(FudosanKazei11A, "##,###,###,###,###"))
         Report.Text("FudosanKazei11B", Format(FudosanKazei11B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei11A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei11B, False) = 0 Then
            Report.Text("FudosanKazei11C", Format(FudosanKazei11C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei11C", Format(FudosanKazei11C, "##,###,###,###,##0"))
         End If

         Report.Text("FudosanKazeiName12", ShzNullReplace.NStr(!FudosanKazeiName12, False))

         Dim FudosanKazei12A As Decimal = ShzNullReplace.NDec(!FudosanKazei12A, False)
         Dim FudosanKazei12B As Decimal = ShzNullReplace.NDec(!FudosanKazei12B, False)
         Dim FudosanKazei12C As Decimal = ShzNullReplace.NDec(!FudosanKazei12C, False)
         Report.Text("FudosanKazei12A", Format(FudosanKazei12A, "##,###,###,###,###"))
         Report.Text("FudosanKazei12B", Format(FudosanKazei12B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei12A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei12B, False) = 0 Then
            Report.Text("FudosanKazei12C", Format(FudosanKazei12C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei12C", Format(FudosanKazei12C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei13A As Decimal = ShzNullReplace.NDec(!FudosanKazei13A, False)
         Dim FudosanKazei13B As Decimal = ShzNullReplace.NDec(!FudosanKazei13B, False)
         Dim FudosanKazei13C As Decimal = ShzNullReplace.NDec(!FudosanKazei13C, False)
         Report.Text("FudosanKazei13A", Format(FudosanKazei13A, "##,###,###,###,###"))
         Report.Text("FudosanKazei13B", Format(FudosanKazei13B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei13A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei13B, False) = 0 Then
            Report.Text("FudosanKazei13C", Format(FudosanKazei13C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei13C", Format(FudosanKazei13C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei14A As Decimal = ShzNullReplace.NDec(!FudosanKazei14A, False)
         Dim FudosanKazei14B As Decimal = ShzNullReplace.NDec(!FudosanKazei14B, False)
         Dim FudosanKazei14C As Decimal = ShzNullReplace.NDec(!FudosanKazei14C, False)
         Report.Text("FudosanKazei14A", Format(FudosanKazei14A, "##,###,###,###,###"))
         Report.Text("FudosanKazei14B", Format(FudosanKazei14B, "##,###,###,###,###"))
         If ShzNullReplace.NDec(!FudosanKazei14A, False) = 0 AndAlso ShzNullReplace.NDec(!FudosanKazei14B, False) = 0 Then
            Report.Text("FudosanKazei14C", Format(FudosanKazei14C, "##,###,###,###,###"))
         Else
            Report.Text("FudosanKazei14C", Format(FudosanKazei14C, "##,###,###,###,##0"))
         End If

         Dim FudosanKazei15A As Decimal = ShzNullReplace.NDec(!FudosanKazei15A, False)
         Report.Text("FudosanKazei15A", Format(FudosanKazei15A, "##,###,###,###,###"))

      End With
   End If

      Catch ex As Exception
         ' Throw with no argument rethrows the same exception and keeps its stack trace. The
         ' Finally block still runs before the exception reaches the caller.
         Throw

      Finally
         ' FormClose runs on both success and failure, so the form opened above is closed before
         ' the method returns or the exception propagates.
         Report.FormClose()
      End Try

   End Sub

End Class
