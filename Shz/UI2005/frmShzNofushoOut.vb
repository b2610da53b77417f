' Print-instruction screen for the payment slip report. On load it fills the report list for
' "ShzNofusho", F9 fetches the output data through the business-logic gateway and starts the
' report, and F12 closes the screen.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNofushoData2005TableAdapters
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Library

<Framework.Library.Attribute.ClassVersionAttribute("1.0.2")> Public Class frmShzNofushoOut
    Inherits Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase

    ''' <summary>
    ''' Key under which the fetched data is registered in PrintShijiDataInfo for the report.
    ''' </summary>
    Private Const NameShzNofushoOutputEdit As String = "ShzNofushoOutputEdit"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmShzNofushoOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' A load failure shows the error and then closes the form.
            Me.GetReportList("ShzNofusho")
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' F9キーを押した時の処理を行う。
    ''' </summary>
    Private Sub frmShzNofushoOut_F9KeyDown() Handles MyBase.F9KeyDown
        Try

            Dim resultDS As New DataSet
            Dim biz As New ShzNofushoOutBusinessLogicGW
            ' Only the ShzNofushoOutData part of the gateway result is handed to the report, under
            ' NameShzNofushoOutputEdit, with Nothing as the third argument.
            resultDS = biz.GetData(Me.UserContext).ShzNofushoOutData
            Dim _PrintShijiDataInfo As New PrintShijiDataInfo


            _PrintShijiDataInfo.Add(NameShzNofushoOutputEdit, resultDS, Nothing)

            MyBase.ReportStartCallingAuto(_PrintShijiDataInfo)
        Catch ex As Exception
            ' Errors are shown to the user here and not rethrown, unlike in the input form's
            ' methods.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キーを押した時の処理を行う。
    ''' </summary>
    Private Sub frmShzNofushoOut_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
