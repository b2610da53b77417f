<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzVR051TeiOut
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
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzVR051TeiOut))
        Me.pnlNengappi = New Framework.UI.JalnorexPanel
        Me.txtTeishutsuDate = New Framework.UI.JalnorexDateTimeEditor2
        Me.lblTeishutsuNengappi = New Framework.UI.JalnorexLabel
        Me.gpbKomokuPrint = New Framework.UI.JalnorexGroupBox
        Me.optKomokuPrint1 = New Framework.UI.JalnorexRadioButton
        Me.optKomokuPrint2 = New Framework.UI.JalnorexRadioButton
        Me.lblKomokuPrint = New Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide
        Me.lblCyukibun = New Framework.UI.JalnorexLabel
        Me.btnZenCyohyoHyoji = New Framework.UI.JalnorexButton
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlNengappi.SuspendLayout()
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKomokuPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 372)
        Me.JalnorexPanel2.TabIndex = 9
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
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 206)
        Me.pnlPrintShurui.Visible = False
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 7
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 8
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 416)
        Me.pnlDuplex.TabIndex = 6
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 171)
        Me.JalnorexPanel1.TabIndex = 3
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlMyNumber
        '
        Me.pnlMyNumber.TabIndex = 10
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuDate)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuNengappi)
        Me.pnlNengappi.Location = New System.Drawing.Point(4, 280)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 4
        '
        'txtTeishutsuDate
        '
        Me.txtTeishutsuDate.Day = 0
        Me.txtTeishutsuDate.DefaultEra = Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.Reiwa
        Me.txtTeishutsuDate.DefaultValue = New Date(CType(0, Long))
        Me.txtTeishutsuDate.Era = "令和"
        Me.txtTeishutsuDate.EraNumber = 5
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
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = appearance1
        Me.gpbKomokuPrint.Location = New System.Drawing.Point(11, 320)
        Me.gpbKomokuPrint.Name = "gpbKomokuPrint"
        Me.gpbKomokuPrint.Size = New System.Drawing.Size(472, 80)
        Me.gpbKomokuPrint.TabIndex = 5
        Me.gpbKomokuPrint.Text = "項目の印刷"
        '
        'optKomokuPrint1
        '
        Me.optKomokuPrint1.Checked = True
        Me.optKomokuPrint1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKomokuPrint1.Location = New System.Drawing.Point(112, 24)
        Me.optKomokuPrint1.Name = "optKomokuPrint1"
        Me.optKomokuPrint1.Size = New System.Drawing.Size(352, 24)
        Me.optKomokuPrint1.TabIndex = 0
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
        Me.optKomokuPrint2.TabIndex = 1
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
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 560)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclFixGuide.TabIndex = 860
        Me.uclFixGuide.TabStop = False
        Me.uclFixGuide.UseConfirmArea = False
        '
        'lblCyukibun
        '
        Me.lblCyukibun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCyukibun.Location = New System.Drawing.Point(13, 408)
        Me.lblCyukibun.Name = "lblCyukibun"
        Me.lblCyukibun.Size = New System.Drawing.Size(319, 19)
        Me.lblCyukibun.TabIndex = 10000
        Me.lblCyukibun.Text = "※マイナンバーは控用には印刷されません。"
        Me.lblCyukibun.Visible = False
        '
        'btnZenCyohyoHyoji
        '
        Me.btnZenCyohyoHyoji.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnZenCyohyoHyoji.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnZenCyohyoHyoji.Location = New System.Drawing.Point(13, 431)
        Me.btnZenCyohyoHyoji.Name = "btnZenCyohyoHyoji"
        Me.btnZenCyohyoHyoji.Size = New System.Drawing.Size(152, 32)
        Me.btnZenCyohyoHyoji.TabIndex = 6
        Me.btnZenCyohyoHyoji.Text = "全 帳 表 表 示"
        Me.btnZenCyohyoHyoji.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmShzVR051TeiOut
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.btnZenCyohyoHyoji)
        Me.Controls.Add(Me.lblCyukibun)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbKomokuPrint)
        Me.Controls.Add(Me.pnlNengappi)
        Me.JumenVisible = False
        Me.Name = "frmShzVR051TeiOut"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal_ByHojin
        Me.SetMyNumberOutputKbn = True
        Me.Text = "提出資料出力"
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
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlNengappi, 0)
        Me.Controls.SetChildIndex(Me.gpbKomokuPrint, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblCyukibun, 0)
        Me.Controls.SetChildIndex(Me.btnZenCyohyoHyoji, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlNengappi.ResumeLayout(False)
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKomokuPrint.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlNengappi As Framework.UI.JalnorexPanel
    Friend WithEvents lblTeishutsuNengappi As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKomokuPrint As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKomokuPrint1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKomokuPrint2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKomokuPrint As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents txtTeishutsuDate As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblCyukibun As Framework.UI.JalnorexLabel
    Friend WithEvents btnZenCyohyoHyoji As Framework.UI.JalnorexButton
End Class
