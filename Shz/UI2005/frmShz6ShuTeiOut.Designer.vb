<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShz6ShuTeiOut
    Inherits Framework.Report.Engine.frmFwkPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShz6ShuTeiOut))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdReportListBook = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.dgdReportListSheet = New GrapeCity.Win.ElTabelle.Sheet()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.flp_OutputSetting = New Framework.UI.JalnorexFlowLayoutPanel()
        Me.gpbNumberKbn = New Framework.UI.JalnorexGroupBox()
        Me.optOutput1 = New Framework.UI.JalnorexRadioButton()
        Me.optOutput2 = New Framework.UI.JalnorexRadioButton()
        Me.lblNumberKbn = New Framework.UI.JalnorexLabel()
        Me.pnl_Filler = New Framework.UI.JalnorexPanel()
        Me.pnlNengappi = New Framework.UI.JalnorexPanel()
        Me.txtTeishutsuDate = New Framework.UI.JalnorexDateTimeEditor2()
        Me.lblTeishutsuNengappi = New Framework.UI.JalnorexLabel()
        Me.gpbKomokuPrint = New Framework.UI.JalnorexGroupBox()
        Me.optKomokuPrint1 = New Framework.UI.JalnorexRadioButton()
        Me.optKomokuPrint2 = New Framework.UI.JalnorexRadioButton()
        Me.lblKomokuPrint = New Framework.UI.JalnorexLabel()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flp_OutputSetting.SuspendLayout()
        CType(Me.gpbNumberKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNumberKbn.SuspendLayout()
        Me.pnlNengappi.SuspendLayout()
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKomokuPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 372)
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 6
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 7
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 516)
        Me.pnlDuplex.TabIndex = 5
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 200)
        Me.JalnorexPanel1.TabIndex = 3
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.TabIndex = 10
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.TabIndex = 11
        '
        'dgdReportListBook
        '
        Me.dgdReportListBook.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdReportListBook.AutoSize = True
        Me.dgdReportListBook.Location = New System.Drawing.Point(156, 2)
        Me.dgdReportListBook.Name = "dgdReportListBook"
        Me.dgdReportListBook.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdReportListBook.ShowTabs = False
        Me.dgdReportListBook.Size = New System.Drawing.Size(368, 198)
        Me.dgdReportListBook.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdReportListBook.TabIndex = 11
        '
        'dgdReportListSheet
        '
        Me.dgdReportListSheet.Data = CType(resources.GetObject("dgdReportListSheet.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.dgdReportListSheet.Location = New System.Drawing.Point(2, 2)
        Me.dgdReportListSheet.Name = "dgdReportListSheet"
        Me.dgdReportListSheet.Size = New System.Drawing.Size(443, 171)
        Me.dgdReportListSheet.TabIndex = 0
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 560)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclFixGuide.TabIndex = 9
        Me.uclFixGuide.TabStop = False
        Me.uclFixGuide.UseConfirmArea = False
        '
        'flp_OutputSetting
        '
        Me.flp_OutputSetting.Controls.Add(Me.gpbNumberKbn)
        Me.flp_OutputSetting.Controls.Add(Me.pnl_Filler)
        Me.flp_OutputSetting.Controls.Add(Me.pnlNengappi)
        Me.flp_OutputSetting.Controls.Add(Me.gpbKomokuPrint)
        Me.flp_OutputSetting.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.flp_OutputSetting.Location = New System.Drawing.Point(5, 236)
        Me.flp_OutputSetting.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.flp_OutputSetting.Name = "flp_OutputSetting"
        Me.flp_OutputSetting.Size = New System.Drawing.Size(480, 271)
        Me.flp_OutputSetting.TabIndex = 4
        '
        'gpbNumberKbn
        '
        Me.gpbNumberKbn.Controls.Add(Me.optOutput1)
        Me.gpbNumberKbn.Controls.Add(Me.optOutput2)
        Me.gpbNumberKbn.Controls.Add(Me.lblNumberKbn)
        Me.gpbNumberKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbNumberKbn.HeaderAppearance = Appearance1
        Me.gpbNumberKbn.Location = New System.Drawing.Point(0, 0)
        Me.gpbNumberKbn.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.gpbNumberKbn.Name = "gpbNumberKbn"
        Me.gpbNumberKbn.Size = New System.Drawing.Size(472, 80)
        Me.gpbNumberKbn.TabIndex = 5
        Me.gpbNumberKbn.Text = "申告書の用紙種類"
        '
        'optOutput1
        '
        Me.optOutput1.Checked = True
        Me.optOutput1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutput1.Location = New System.Drawing.Point(153, 24)
        Me.optOutput1.Name = "optOutput1"
        Me.optOutput1.Size = New System.Drawing.Size(316, 24)
        Me.optOutput1.TabIndex = 13
        Me.optOutput1.TabStop = True
        Me.optOutput1.Text = "『個人番号又は法人番号』欄が有る用紙"
        '
        'optOutput2
        '
        Me.optOutput2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutput2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optOutput2.Location = New System.Drawing.Point(153, 48)
        Me.optOutput2.Name = "optOutput2"
        Me.optOutput2.Size = New System.Drawing.Size(316, 24)
        Me.optOutput2.TabIndex = 14
        Me.optOutput2.Text = "『個人番号又は法人番号』欄が無い用紙"
        '
        'lblNumberKbn
        '
        Me.lblNumberKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumberKbn.Location = New System.Drawing.Point(8, 26)
        Me.lblNumberKbn.Name = "lblNumberKbn"
        Me.lblNumberKbn.Size = New System.Drawing.Size(146, 16)
        Me.lblNumberKbn.TabIndex = 857
        Me.lblNumberKbn.Text = "申告書の用紙種類："
        '
        'pnl_Filler
        '
        Me.pnl_Filler.Location = New System.Drawing.Point(0, 83)
        Me.pnl_Filler.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.pnl_Filler.Name = "pnl_Filler"
        Me.pnl_Filler.Size = New System.Drawing.Size(472, 37)
        Me.pnl_Filler.TabIndex = 861
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuDate)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuNengappi)
        Me.pnlNengappi.Location = New System.Drawing.Point(0, 126)
        Me.pnlNengappi.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 6
        '
        'txtTeishutsuDate
        '
        Me.txtTeishutsuDate.Day = 0
        Me.txtTeishutsuDate.DefaultEra = Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.Era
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
        Me.lblTeishutsuNengappi.Location = New System.Drawing.Point(16, 8)
        Me.lblTeishutsuNengappi.Name = "lblTeishutsuNengappi"
        Me.lblTeishutsuNengappi.Size = New System.Drawing.Size(120, 16)
        Me.lblTeishutsuNengappi.TabIndex = 10
        Me.lblTeishutsuNengappi.Text = "提出年月日  ："
        '
        'gpbKomokuPrint
        '
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint1)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint2)
        Me.gpbKomokuPrint.Controls.Add(Me.lblKomokuPrint)
        Me.gpbKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = Appearance2
        Me.gpbKomokuPrint.Location = New System.Drawing.Point(0, 164)
        Me.gpbKomokuPrint.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.gpbKomokuPrint.Name = "gpbKomokuPrint"
        Me.gpbKomokuPrint.Size = New System.Drawing.Size(472, 80)
        Me.gpbKomokuPrint.TabIndex = 7
        Me.gpbKomokuPrint.Text = "項目の印刷"
        '
        'optKomokuPrint1
        '
        Me.optKomokuPrint1.Checked = True
        Me.optKomokuPrint1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKomokuPrint1.Location = New System.Drawing.Point(112, 24)
        Me.optKomokuPrint1.Name = "optKomokuPrint1"
        Me.optKomokuPrint1.Size = New System.Drawing.Size(352, 24)
        Me.optKomokuPrint1.TabIndex = 13
        Me.optKomokuPrint1.TabStop = True
        Me.optKomokuPrint1.Text = "『F7：項目設定』の印字有無の設定情報に従う"
        '
        'optKomokuPrint2
        '
        Me.optKomokuPrint2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKomokuPrint2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optKomokuPrint2.Location = New System.Drawing.Point(112, 48)
        Me.optKomokuPrint2.Name = "optKomokuPrint2"
        Me.optKomokuPrint2.Size = New System.Drawing.Size(176, 24)
        Me.optKomokuPrint2.TabIndex = 14
        Me.optKomokuPrint2.Text = "全ての項目を印刷"
        '
        'lblKomokuPrint
        '
        Me.lblKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuPrint.Location = New System.Drawing.Point(8, 26)
        Me.lblKomokuPrint.Name = "lblKomokuPrint"
        Me.lblKomokuPrint.Size = New System.Drawing.Size(104, 16)
        Me.lblKomokuPrint.TabIndex = 857
        Me.lblKomokuPrint.Text = "項目の印刷："
        '
        'frmShz6ShuTeiOut
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.flp_OutputSetting)
        Me.Controls.Add(Me.uclFixGuide)
        Me.JumenVisible = False
        Me.Name = "frmShz6ShuTeiOut"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal
        Me.Text = "提出資料出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.flp_OutputSetting, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flp_OutputSetting.ResumeLayout(False)
        CType(Me.gpbNumberKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNumberKbn.ResumeLayout(False)
        Me.pnlNengappi.ResumeLayout(False)
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKomokuPrint.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region ""
    Friend dgdReportListBook As GrapeCity.Win.ElTabelle.WorkBook
    Friend dgdReportListSheet As GrapeCity.Win.ElTabelle.Sheet
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents flp_OutputSetting As Framework.UI.JalnorexFlowLayoutPanel
    Friend WithEvents gpbNumberKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutput2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblNumberKbn As Framework.UI.JalnorexLabel
    Friend WithEvents pnlNengappi As Framework.UI.JalnorexPanel
    Friend WithEvents lblTeishutsuNengappi As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKomokuPrint As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKomokuPrint1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKomokuPrint2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKomokuPrint As Framework.UI.JalnorexLabel
    Friend WithEvents pnl_Filler As Framework.UI.JalnorexPanel
    Friend WithEvents txtTeishutsuDate As Framework.UI.JalnorexDateTimeEditor2
#End Region

End Class
