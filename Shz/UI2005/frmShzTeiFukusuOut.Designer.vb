Partial Class frmShzTeiFukusuOut
    Inherits Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiMultiBase

#Region "Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'これは、Windows フォーム デザイナを使用して変更できます。  
    'コード エディタは使用しないでください。

    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents pnlNengappi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblTeishutsuNengappi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuDate As Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblMyNumberHikae As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtTeishutsuDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.lblTeishutsuNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblMyNumberHikae = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
        CType(Me.grpPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMultiPage.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlNengappi.SuspendLayout()
        Me.SuspendLayout()
        '
        'optPdf
        '
        Me.optPdf.Visible = False
        '
        'optPreview
        '
        Me.optPreview.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 368)
        Me.pnlDuplex.TabIndex = 4
        Me.pnlDuplex.Visible = False
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'grpPrinter
        '
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.grpPrinter.HeaderAppearance = Appearance4
        '
        'pnlMultiPage
        '
        Me.pnlMultiPage.Location = New System.Drawing.Point(5, 170)
        Me.pnlMultiPage.TabIndex = 2
        '
        'pnlKomonsakiList
        '
        Me.pnlKomonsakiList.Size = New System.Drawing.Size(524, 440)
        '
        'pnlMyNumber
        '
        Me.pnlMyNumber.TabIndex = 8
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuDate)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuNengappi)
        Me.pnlNengappi.Location = New System.Drawing.Point(5, 198)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 3
        '
        'txtTeishutsuDate
        '
        Me.txtTeishutsuDate.Day = 0
        Me.txtTeishutsuDate.DefaultEra = Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.当元号
        Me.txtTeishutsuDate.DefaultValue = New Date(CType(0, Long))
        Me.txtTeishutsuDate.Era = "平成"
        Me.txtTeishutsuDate.EraNumber = 4
        Me.txtTeishutsuDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtTeishutsuDate.EraSetting = True
        Me.txtTeishutsuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuDate.Location = New System.Drawing.Point(135, 5)
        Me.txtTeishutsuDate.Month = 0
        Me.txtTeishutsuDate.Name = "txtTeishutsuDate"
        Me.txtTeishutsuDate.Size = New System.Drawing.Size(192, 23)
        Me.txtTeishutsuDate.SpaceDay = True
        Me.txtTeishutsuDate.SpaceEra = True
        Me.txtTeishutsuDate.SpaceMonth = True
        Me.txtTeishutsuDate.SpaceYear = True
        Me.txtTeishutsuDate.TabIndex = 0
        Me.txtTeishutsuDate.Value = New Date(CType(0, Long))
        Me.txtTeishutsuDate.Year = 0
        '
        'lblTeishutsuNengappi
        '
        Me.lblTeishutsuNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuNengappi.JustifyFull = True
        Me.lblTeishutsuNengappi.Location = New System.Drawing.Point(6, 8)
        Me.lblTeishutsuNengappi.Name = "lblTeishutsuNengappi"
        Me.lblTeishutsuNengappi.Size = New System.Drawing.Size(130, 16)
        Me.lblTeishutsuNengappi.TabIndex = 10
        Me.lblTeishutsuNengappi.Text = "提出年月日："
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclFixGuide.TabIndex = 860
        Me.uclFixGuide.TabStop = False
        Me.uclFixGuide.UseConfirmArea = False
        '
        'lblMyNumberHikae
        '
        Me.lblMyNumberHikae.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblMyNumberHikae.Location = New System.Drawing.Point(15, 240)
        Me.lblMyNumberHikae.Name = "lblMyNumberHikae"
        Me.lblMyNumberHikae.Size = New System.Drawing.Size(379, 16)
        Me.lblMyNumberHikae.TabIndex = 10000
        Me.lblMyNumberHikae.Text = "※マイナンバーは控用には印刷されません。"
        '
        'frmShzTeiFukusuOut
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblMyNumberHikae)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.pnlNengappi)
        Me.JumenVisible = False
        Me.Name = "frmShzTeiFukusuOut"
        Me.SetMyNumberOutputKbn = True
        Me.Text = "複数顧問先一括出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.pnlMultiPage, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.pnlKomonsakiList, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.pnlNengappi, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.grpPrinter, 0)
        Me.Controls.SetChildIndex(Me.lblMyNumberHikae, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        CType(Me.grpPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMultiPage.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlNengappi.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
