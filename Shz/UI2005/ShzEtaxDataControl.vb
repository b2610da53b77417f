' Builds e-filing output and answers yes/no and code questions about the logged-in user's
' declaration. EtaxDataMake gets the report class IDs and report data from ShzTeiFukusuOutLogicGW,
' queues one Excel output per ID stamped with today's date, and passes the whole batch to a
' ReportController. The three query methods each load ShzTeiOutData through
' ShzTeiOutBusinessLogicGW, merge it into typed datasets, and read each table's first row. Each
' value they return passes checks that the rows' JimushoID and NaibuID match the user context. Any
' exception gives the default result (False or "0"), and Finally disposes every dataset created so
' far. GetOutputShinkokuData is a shared helper that GetKozaDoiKbn uses for form kinds other than
' "5".
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine


''' <summary>
''' データコントロールインターフェース
''' </summary>
Public Class ShzEtaxDataControl
    Implements IEtaxDataControl

    ''' <summary>
    ''' Nothing is returned; the result is the report job started at the end. Every queued entry
    ''' shares the single paramDatas object built below.
    ''' </summary>
    Public Sub EtaxDataMake(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) Implements Framework.UI.IEtaxDataControl.EtaxDataMake
        Dim ReportEngine As Jalnorex.Ixvorio.Framework.Report.Engine.ReportController

        Dim paramDatas As New ShzReportDataHolderData

        paramDatas.TeishutsuDate = Now.Date

        ' The era and year come from DateUtil's Japanese-era conversion. Month and day are plain
        ' numbers with no zero padding, so March 5 gives "3" and "5".
        paramDatas.TeishutsuEra = New DateUtil().ToJapaneseEra(System.DateTime.Now).Era
        paramDatas.TeishutsuYear = New DateUtil().ToJapaneseEra(System.DateTime.Now).YearString
        paramDatas.TeishutsuMonth = Now.Month.ToString
        paramDatas.TeishutsuDay = Now.Day.ToString

        Dim GW As New ShzTeiFukusuOutLogicGW
        Dim OutputRepInfoCollection As New Jalnorex.Ixvorio.Framework.Report.Engine.OutputInfoCollection

        ' If ReportClassIDList is empty, no entries are added, but ReportStart is still called
        ' with an empty collection.
        Dim ShzTeiFukusuOutResultData As ShzTeiFukusuOutResultData = GW.GetData(userContext)

        For Each reportClassID As String In ShzTeiFukusuOutResultData.ReportClassIDList
            ' ReportData.Copy is taken once for each report ID, so each entry gets its own object
            ' from that call rather than one shared reference.
            OutputRepInfoCollection.add(userContext, reportClassID, 1, Jalnorex.Ixvorio.Framework.Report.Engine.ReportSyurui.DouExcel, ShzTeiFukusuOutResultData.ReportData.Copy, paramDatas)
        Next

        ' レポート出力エンジンに結果を送信する
        ReportEngine = New Jalnorex.Ixvorio.Framework.Report.Engine.ReportController(System.Windows.Forms.Form.ActiveForm)
        ' The controller is bound to whatever form is active at call time, and the whole
        ' collection is sent in one call.
        ReportEngine.ReportStart(userContext, OutputRepInfoCollection)

    End Sub

    ''' <summary>
    ''' 新型コロナウイルス感染症の影響に対する期限延長の申請を行ったか判定する
    ''' </summary>
    ''' <param name="userContext">ログインユーザのコンテキスト情報</param>
    ''' <returns>期限延長の申請を行ったか否かのフラグ</returns>
    Public Function JudgeNewCoronaKigenEncho(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Boolean Implements Framework.UI.IEtaxDataControl.JudgeNewCoronaKigenEncho
        ' These are declared outside Try so that Finally can dispose whatever was created before a
        ' failure.
        Dim ds As DataSet = Nothing
        Dim komon As ShzKomonsakiInfoData = Nothing
        Dim shinkoku As ShzBaseData = Nothing
        Dim shinkokuIppan As Shz10PerShinkokushoIppanData = Nothing
        Dim shinkokuKani As Shz10PerShinkokushoKaniData = Nothing

        Try
            Dim GW As New ShzTeiOutBusinessLogicGW
            ' The raw dataset is merged into each typed dataset below, and each one reads only its
            ' own table from it.
            ds = GW.GetData(userContext).ShzTeiOutData

            '小物（事業所税←ここが写る）
            komon = New ShzKomonsakiInfoData
            komon.Merge(ds)
            ' Indexing row 0 throws when the client table is empty, and the catch then returns
            ' False.
            Dim komonRow = komon.M_CmmKomonsakiInfo(0)

            shinkoku = New ShzBaseData
            shinkoku.Merge(ds)
            Dim shinkokuRow = shinkoku.T_ShzBase(0)

            ' Only form kinds "4" and "5" check the corona flag. Any other kind, e.g. "3", skips
            ' to the final Return False.
            If shinkokuRow.ShinkokushoYoshikiKbn.Equals("4") OrElse shinkokuRow.ShinkokushoYoshikiKbn.Equals("5") Then
                shinkokuIppan = New Shz10PerShinkokushoIppanData
                shinkokuIppan.Merge(ds)
                Dim shinkokuIppanRow = If(shinkokuIppan.T_Shz10PerShinkokushoIppan.Rows.Count > 0, shinkokuIppan.T_Shz10PerShinkokushoIppan(0), Nothing)

                shinkokuKani = New Shz10PerShinkokushoKaniData
                shinkokuKani.Merge(ds)
                ' An empty general or simplified table leaves its row as Nothing. Only the table
                ' used by the tax-method branch must have a row, otherwise the catch returns False.
                Dim shinkokuKaniRow = If(shinkokuKani.T_Shz10PerShinkokushoKani.Rows.Count > 0, shinkokuKani.T_Shz10PerShinkokushoKani(0), Nothing)

                ' KazeiKbn "1" reads the simplified table. Every other value reads the general
                ' table, so kind "4" with KazeiKbn "2" returns the general row's CoronaKbn.
                If komonRow.KazeiKbn.Equals("1") Then
                    If shinkokuKaniRow.CoronaKbn Then
                        Return True
                    Else
                        Return False
                    End If
                Else
                    If shinkokuIppanRow.CoronaKbn Then
                        Return True
                    Else
                        Return False
                    End If
                End If
            End If

            Return False
        Catch ex As Exception
            ' Failures and "not applied" both come back as False, so a caller cannot tell them
            ' apart.
            Return False
        Finally
            ' Finally also runs after the Returns inside Try, so disposal happens on every path.
            If ds IsNot Nothing Then
                ds.Dispose()
            End If
            If komon IsNot Nothing Then
                komon.Dispose()
            End If
            If shinkoku IsNot Nothing Then
                shinkoku.Dispose()
            End If
            If shinkokuIppan IsNot Nothing Then
                shinkokuIppan.Dispose()
            End If
            If shinkokuKani IsNot Nothing Then
                shinkokuKani.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' 入力された申告書区分をもとに、項目の表示・非表示を分けるためのパラメータを返す
    ''' </summary>
    ''' <param name="userContext">ログインユーザのコンテキスト情報</param>
    ''' <returns>2つ目の申告書判定フラグ</returns>
    Public Function GetShinkokushoYoshiki2Kbn(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As String Implements Framework.UI.IEtaxDataControl.GetShinkokushoYoshiki2Kbn
        Dim ds As DataSet = Nothing
        Dim komon As ShzKomonsakiInfoData = Nothing
        Dim shinkoku As ShzBaseData = Nothing
        Dim shinkokuIppan As Shz10PerShinkokushoIppanData = Nothing
        Dim shinkokuKani As Shz10PerShinkokushoKaniData = Nothing
        ' "0" stays the result whenever any office or client check below fails.
        Dim RetStr As String = "0"

        Try
            Dim GW As New ShzTeiOutBusinessLogicGW
            ds = GW.GetData(userContext).ShzTeiOutData

            '本体情報
            shinkoku = New ShzBaseData
            shinkoku.Merge(ds)
            ' An empty base table throws here, and the catch turns that into "0".
            Dim shinkokuRow = shinkoku.T_ShzBase(0)

            '小物（事業所税←ここが写る）
            komon = New ShzKomonsakiInfoData
            komon.Merge(ds)
            Dim komonRow = komon.M_CmmKomonsakiInfo(0)

            '申告書データ
            shinkokuIppan = New Shz10PerShinkokushoIppanData
            shinkokuIppan.Merge(ds)
            ' An empty general or simplified table leaves its row as Nothing. Only the table used
            ' by the tax-method branch must have a row, otherwise the catch returns "0".
            Dim shinkokuIppanRow = If(shinkokuIppan.T_Shz10PerShinkokushoIppan.Rows.Count > 0, shinkokuIppan.T_Shz10PerShinkokushoIppan(0), Nothing)

            shinkokuKani = New Shz10PerShinkokushoKaniData
            shinkokuKani.Merge(ds)
            Dim shinkokuKaniRow = If(shinkokuKani.T_Shz10PerShinkokushoKani.Rows.Count > 0, shinkokuKani.T_Shz10PerShinkokushoKani(0), Nothing)


            '本体情報の事務所の判定を行う
            If shinkoku.T_ShzBase(0).JimushoID = userContext.JimushoID AndAlso shinkokuRow.NaibuID = userContext.Komonsaki.NaibuID Then

                '事業所税（10%）以外の場合、項目制御不要なため、既定値とする
                If Not shinkokuRow.ShinkokushoYoshikiKbn = "5" Then
                    ' Any kind other than "5", e.g. "4", returns "0" without reading the form
                    ' data.
                    RetStr = "0"

                '小物（事業所税←ここが写る）の事務所の判定を行う
                ElseIf komon.M_CmmKomonsakiInfo(0).JimushoID = userContext.JimushoID AndAlso komon.M_CmmKomonsakiInfo(0).NaibuID = userContext.Komonsaki.NaibuID Then
                    ' KazeiKbn "1" reads the simplified row; anything else reads the general row.
                    ' The row checks use And, so both comparisons are evaluated.
                    If komonRow.KazeiKbn = "1" Then
                        '簡易の様式2のデータテーブルから選択された申告書様式2区分を取得する
                        If shinkokuKaniRow.JimushoID = userContext.JimushoID And shinkokuKaniRow.NaibuID = userContext.Komonsaki.NaibuID Then
                            ' The stored code is returned as is. If the row belongs to another
                            ' office or client, RetStr keeps "0".
                            RetStr = shinkokuKaniRow.ShinkokushoYoshiki2Kbn
                        End If
                    Else
                        '一般の様式2のデータテーブルから選択された申告書様式2区分を取得する
                        If shinkokuIppanRow.JimushoID = userContext.JimushoID And shinkokuIppanRow.NaibuID = userContext.Komonsaki.NaibuID Then
                            RetStr = shinkokuIppanRow.ShinkokushoYoshiki2Kbn
                        End If
                    End If
                End If
            End If
            Return RetStr

        Catch ex As Exception
            ' Any exception, including indexing an empty base or client table, collapses to the
            ' default "0".
            Return "0"
        Finally
            If ds IsNot Nothing Then
                ds.Dispose()
            End If
            If komon IsNot Nothing Then
                komon.Dispose()
            End If
            If shinkoku IsNot Nothing Then
                shinkoku.Dispose()
            End If
            If shinkokuIppan IsNot Nothing Then
                shinkokuIppan.Dispose()
            End If
            If shinkokuKani IsNot Nothing Then
                shinkokuKani.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' 選択された課税方式より国税か地方税かを区別し、口座振替依頼書・納付書等兼領収済通知書の区分を返す
    ''' </summary>
    ''' <param name="userContext">ログインユーザのコンテキスト情報</param>
    ''' <returns>口座振替依頼書・納付書等兼領収済通知書の区分</returns>
    Public Function GetKozaDoiKbn(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Boolean Implements Framework.UI.IEtaxDataControl.GetKozaDoiKbn
        Dim ds As DataSet = Nothing
        Dim komon As ShzKomonsakiInfoData = Nothing
        Dim shinkoku As ShzBaseData = Nothing
        Dim shinkokuIppan As Shz10PerShinkokushoIppanData = Nothing
        Dim shinkokuKani As Shz10PerShinkokushoKaniData = Nothing

        Try
            Dim GW As New ShzTeiOutBusinessLogicGW
            ds = GW.GetData(userContext).ShzTeiOutData

            shinkoku = New ShzBaseData
            shinkoku.Merge(ds)
            Dim shinkokuRow = shinkoku.T_ShzBase(0)

            komon = New ShzKomonsakiInfoData
            komon.Merge(ds)
            Dim komonRow = komon.M_CmmKomonsakiInfo(0)

            ' If the client row belongs to another office or client, every branch is skipped and
            ' the final Return False applies.
            If komonRow.JimushoID = userContext.JimushoID AndAlso komonRow.NaibuID = userContext.Komonsaki.NaibuID Then
                ' 法人個人区分が立っていない場合、false
                If komonRow.HojinKojinKbn = False Then
                    Return False
                End If

                If shinkokuRow.JimushoID = userContext.JimushoID AndAlso shinkokuRow.NaibuID = userContext.Komonsaki.NaibuID Then
                    ' NInt turns the kind into a number before comparing. For example, "4" gives 4
                    ' < 5 and returns False. Kind "5" uses the typed tables below, and higher
                    ' kinds use GetOutputShinkokuData.
                    If NullReplace.NInt(shinkokuRow.ShinkokushoYoshikiKbn) < NullReplace.NInt("5") Then
                        Return False
                    End If

                    If shinkokuRow.ShinkokushoYoshikiKbn = "5" Then
                        ' Unlike the other two methods, these branches index row 0 directly. An
                        ' empty simplified or general table therefore throws, and the result is
                        ' False.
                        Select Case komonRow.KazeiKbn
                            Case "1"
                                ' 国税は簡易様式２Ｆ
                                shinkokuKani = New Shz10PerShinkokushoKaniData
                                shinkokuKani.Merge(ds)
                                Dim shinkokuKaniRow = shinkokuKani.T_Shz10PerShinkokushoKani(0)
                                If shinkokuKaniRow.JimushoID = userContext.JimushoID And shinkokuKaniRow.NaibuID = userContext.Komonsaki.NaibuID Then
                                    ' Yoshiki2Kbn "0" forces False whatever KozaDoiKbn holds. If
                                    ' the ownership check fails, control leaves the Select and
                                    ' reaches the final False.
                                    If shinkokuKaniRow.ShinkokushoYoshiki2Kbn = "0" Then
                                        Return False
                                    Else
                                        Return shinkokuKaniRow.KozaDoiKbn
                                    End If
                                End If
                            Case Else
                                ' 国税以外は一般様式２F
                                shinkokuIppan = New Shz10PerShinkokushoIppanData
                                shinkokuIppan.Merge(ds)
                                Dim shinkokuIppanRow = shinkokuIppan.T_Shz10PerShinkokushoIppan(0)
                                If shinkokuIppanRow.JimushoID = userContext.JimushoID And shinkokuIppanRow.NaibuID = userContext.Komonsaki.NaibuID Then
                                    If shinkokuIppanRow.ShinkokushoYoshiki2Kbn = "0" Then
                                        Return False
                                    Else
                                        Return shinkokuIppanRow.KozaDoiKbn
                                    End If
                                End If
                        End Select
                    Else
                        ' For any kind other than "6", e.g. "7", the helper returns Nothing.
                        ' dr.Item then throws, and the catch returns False.
                        Dim dr As DataRow = GetOutputShinkokuData(ds, shinkokuRow.ShinkokushoYoshikiKbn, komonRow.KazeiKbn)
                        If NullReplace.NStr(dr.Item("JimushoID")) = userContext.JimushoID And NullReplace.NInt(dr.Item("NaibuID")) = userContext.Komonsaki.NaibuID Then
                            ' The column values are read through NullReplace conversions, because
                            ' this is an untyped DataRow accessed by column name.
                            Return NullReplace.NBool(dr.Item("KozaDoiKbn"))
                        End If
                    End If
                End If
            End If
            Return False
        Catch ex As Exception
            ' As in the other queries, errors and a negative answer share the value False.
            Return False
        Finally
            If ds IsNot Nothing Then
                ds.Dispose()
            End If
            If komon IsNot Nothing Then
                komon.Dispose()
            End If
            If shinkoku IsNot Nothing Then
                shinkoku.Dispose()
            End If
            If shinkokuIppan IsNot Nothing Then
                shinkokuIppan.Dispose()
            End If
            If shinkokuKani IsNot Nothing Then
                shinkokuKani.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' 申告書本体データから出力データテーブルを返す
    ''' </summary>
    ''' <param name="ds">申告書本体データ</param>
    ''' <param name="shinkokushoYoshikiKbn">申告書様式区分</param>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <returns>出力データテーブル</returns>
    Public Shared Function GetOutputShinkokuData(ByVal ds As DataSet, ByVal shinkokushoYoshikiKbn As String, ByVal kazeiKbn As String) As DataRow
        ' Calling Equals on the literal means a Nothing kazeiKbn does not throw; it simply takes
        ' the Else branch.
        If "1".Equals(kazeiKbn) Then
            Select Case shinkokushoYoshikiKbn
                Case "6"
                    ' The table is looked up by name in the raw dataset. A missing table or an
                    ' empty one throws to the caller, and GetKozaDoiKbn catches that.
                    Return ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
            End Select
        Else
            Select Case shinkokushoYoshikiKbn
                Case "6"
                    Return ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)
            End Select
        End If
        ' Nothing is returned for every kind except "6", whichever tax method is selected.
        Return Nothing
    End Function
End Class
