' Loads one set of return data into a tree of input pages and saves it back when the form closes.
' On load it first takes a details-level exclusion lock built from the UserContext office, user,
' internal ID and fiscal-year range, and closes at once if the lock is refused. It then fetches
' the shared dataset, hands that same instance to every page, and fills blank bank fields and the
' line-16 amount from master data. On closing it runs auto-calculation, lets the current page veto
' the close, saves the dataset and releases the lock; the two error flags decide which of these
' steps run.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <summary>
''' Form whose pages all edit the single m_CommonDS dataset fetched on load and saved on close.
''' </summary>
<ClassVersionAttribute("1.7.0")> _
Public Class frmShzKaniInputHojin
    Inherits frmShzTreeInputBase

#Region "メンバ変数"
    ''排他オブジェクト
    Private exParam As ExclusionResultData.ExclusionParameters
    ''排他エラーフラグ
    Private IsExclusionError As Boolean = False
    ''ロードエラーフラグ
    Private IsLoadError As Boolean = False
#End Region
#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region
#Region "ロード"
    Private Sub frmShzKaniInputHojin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            CreateInstance()
            ' The lock is taken before any data is read; on refusal the form closes and the
            ' Closing handler skips both saving and releasing the other user's lock.
            ExclusionRegist()
            If IsExclusionError Then
                CloseMe()
                Exit Sub
            End If
            treBase.ExpandAll()

            '各表のデータ取得およびImport
            Dim dlgc As New ShzKaniInputHojinBusinessLogicGW
            ' Every page is initialised with this same dataset instance, so page edits are what
            ' SetData writes back on close.
            m_CommonDS = dlgc.GetData(UserContext)

            '申告区分
            If FormKbn.Equals("0") Then
                ' Assumes the first row of T_ShzFhyo5Kani exists; if it does not, the exception
                ' reaches the Catch below and the form closes as a load error.
                m_CommonDS.ShzFhyo5KaniData.T_ShzFhyo5Kani(0).Fhyo5Kingaku1Kbn = True
            End If

            'ガイドパラメータ取得
            Dim fgilgc As New FwkFixGuideLogicGW
            m_FixGuideData = fgilgc.GetGuideData(UserContext, FormID)
            '各ページの初期処理を呼ぶ
            Dim SkShinkoukusho As frmShzTreePageBase

            For Each SkShinkoukusho In Pages
                SkShinkoukusho.InitializeBase(UserContext, m_CommonDS)
            Next
            '共通情報と基本情報を引き継ぎ
            Dim dtShinkokusho As ShzShinkokushoKaniData = m_CommonDS.ShzShinkokushoKaniData
            Dim rowSK As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
            ' Guarantees one row exists so later assignments are kept and saved instead of being
            ' written to a detached row.
            If dtShinkokusho.T_ShzShinkokushoKani.Count > 0 Then
                rowSK = dtShinkokusho.T_ShzShinkokushoKani(0)
            Else
                rowSK = dtShinkokusho.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow()
                dtShinkokusho.T_ShzShinkokushoKani.Rows.Add(rowSK)
            End If
            '金融機関が未入力の場合、公租公課データの納税地銀行の内容を流し込む
            If rowSK.IsBankNameNull AndAlso rowSK.IsKozaBangoNull Then
                Dim bankData As ShzKomonsakiBankData = m_CommonDS.ShzKomonsakiBankData
                If bankData.M_CmmKomonsakiBank.Count > 0 Then
                    Dim bankRow As ShzKomonsakiBankData.M_CmmKomonsakiBankRow = bankData.M_CmmKomonsakiBank(0)
                    If Not bankRow.IsBankNameNull Then
                        rowSK.BankName = bankRow.BankName
                    End If
                    If Not bankRow.IsKozaCodeNull Then
                        rowSK.KozaBango = bankRow.KozaCode
                    End If
                End If
            End If
            '「控除対象仕入」－「16(4)の課税売上の額」（＞0）初回換算用
            If rowSK.IsKaniKingaku16Null() Then
                Dim eigyoseisekiData As ShzKomonsakiEigyoSeisekiData = m_CommonDS.ShzKomonsakiEigyoSeisekiData '公租公課(営業成績)

                Dim kojyoData As ShzKomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData
                Dim kojyoKihon As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = kojyoData.M_CmmKomonsakiInfo(0) '公租公課(基本)

                '年度を比較し、表５に転記
                Dim i As Integer
                For i = 0 To eigyoseisekiData.M_CmmKomonsakiEigyoSeiseki.Count - 1
                    Dim esRow As ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                    esRow = eigyoseisekiData.M_CmmKomonsakiEigyoSeiseki(i)
                    ' A row matches when its Kisu is two below the current one, e.g. current 12
                    ' matches 10; otherwise it matches when both its start and end dates equal the
                    ' current period shifted back two years. The loop does not stop, so the last
                    ' matching row wins.
                    If Not kojyoKihon.IsKisuNull AndAlso kojyoKihon.Kisu - 2 = esRow.Kisu Then
                        If Not esRow.IsKazeiUriageNull() Then
                            rowSK.KaniKingaku16 = esRow.KazeiUriage
                        End If
                    ElseIf Not kojyoKihon.IsFromJigyoNendoNull AndAlso Not esRow.IsKishuHidukeNull Then
                        If kojyoKihon.FromJigyoNendo.AddYears(-2) = esRow.KishuHiduke Then
                            '基本情報から2年前の開始年月・終了年月と一致する営業成績データが存在した場合、表５に転記
                            If Not kojyoKihon.IsToJigyoNendoNull AndAlso Not esRow.IsKimatsuHidukeNull Then
                                If kojyoKihon.ToJigyoNendo.AddYears(-2) = esRow.KimatsuHiduke Then
                                    If Not esRow.IsKazeiUriageNull() Then
                                        rowSK.KaniKingaku16 = esRow.KazeiUriage
                                    End If
                                End If
                            End If
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            ' Sets IsLoadError so the Closing handler skips auto-calculation and saving.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            IsLoadError = True
            CloseMe()
        End Try

    End Sub
#End Region
#Region "クロージング"
    Private Sub frmShzKaniInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If IsExclusionError OrElse IsLoadError Then
                ' Exit Sub inside Try still runs Finally, so after a load error the lock taken on
                ' load is still released there.
                Exit Sub
            End If
            '自動計算の実行
            ExecAutoCalcAll()
            If TypeOf (CurrentPage) Is frmShzTreePageBase Then
                Dim objPage As frmShzTreePageBase = CType(CurrentPage, frmShzTreePageBase)
                ' True from PageClose keeps the form open; e.Cancel then also stops the lock
                ' release in Finally.
                If objPage.PageClose() Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
            Dim dlgc As New ShzKaniInputHojinBusinessLogicGW()
            ' Writes the whole shared dataset, including changes made by every page.
            dlgc.SetData(UserContext, m_CommonDS)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' A save that throws cancels the close. The lock is kept then, and when another user holds it.
            If Not IsExclusionError AndAlso Not e.Cancel Then
                ExclusionRelease()
            End If
        End Try
    End Sub
#End Region

#Region "排他処理　登録"
    Private Sub ExclusionRegist()
        Dim exController As New ExclusionController
        Dim messageInfo As New MessageInfoData
        Dim messageInfoImpl As New FwkMessageInfoLogicGW

        Try
            '排他チェックＧＵＩＤの発行
            exParam.ExclusionGuid = System.Guid.NewGuid().ToString()
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ShzF"

            Dim exRet As ExclusionResultData

            Try
                exRet = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.DetailsLevel, False)
            Catch ex As Exception
                Throw ex
            End Try

            '排他に引っかかった場合の処理

            If Not exRet.CheckResult Then
                UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
                IsExclusionError = True
            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region
#Region "排他処理　解除"
    Private Sub ExclusionRelease()
        Try
            Dim exController As New ExclusionController()

            '誰かが同じキーに対して処理中か？
            Dim exRet As ExclusionResultData = exController.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.None, False)
            If exRet.CheckResult Then
                Exit Sub
            End If

            '排他中なら排他解除
            Dim bret As Boolean = exController.ExclusionRelease(UserContext, exParam, True) '強制解除


        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region
End Class
