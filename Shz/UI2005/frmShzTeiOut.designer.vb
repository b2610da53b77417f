<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShzTeiOut
    Inherits Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbKomokuPrint As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlNengappi As Framework.UI.JalnorexPanel
    Friend dgdReportListBook As GrapeCity.Win.ElTabelle.WorkBook
    Friend dgdReportListSheet As GrapeCity.Win.ElTabelle.Sheet
    Friend WithEvents lblTeishutsuNengappi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuPrint As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexLabel
    Friend WithEvents optKomokuPrint2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents txtTeishutsuDate As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents optKomokuPrint1 As Framework.UI.JalnorexRadioButton

    '注記: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzTeiOut))
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.dgdReportListBook = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.dgdReportListSheet = New GrapeCity.Win.ElTabelle.Sheet()
        Me.gpbKomokuPrint = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optKomokuPrint1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKomokuPrint2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblKomokuPrint = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblTeishutsuNengappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtTeishutsuDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2()
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKomokuPrint.SuspendLayout()
        Me.pnlNengappi.SuspendLayout()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 256)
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
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 416)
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
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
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
        'gpbKomokuPrint
        '
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint1)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint2)
        Me.gpbKomokuPrint.Controls.Add(Me.lblKomokuPrint)
        Me.gpbKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = Appearance12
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
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuNengappi)
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuDate)
        Me.pnlNengappi.Location = New System.Drawing.Point(4, 280)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 4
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
        'txtTeishutsuDate
        '
        Me.txtTeishutsuDate.Day = 0
        Me.txtTeishutsuDate.DefaultEra = Jalnorex.Ixvorio.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.VariableDate
        Me.txtTeishutsuDate.DefaultValue = New Date(CType(0, Long))
        Me.txtTeishutsuDate.Era = "平成"
        Me.txtTeishutsuDate.EraNumber = 4
        Me.txtTeishutsuDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtTeishutsuDate.EraSetting = True
        Me.txtTeishutsuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuDate.Location = New System.Drawing.Point(136, 5)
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
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance13
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 533)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(1000, 104)
        Me.gpbKoteiGuide.TabIndex = 856
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.Location = New System.Drawing.Point(8, 8)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(992, 99)
        Me.lblKoteiGuide.TabIndex = 857
        '
        'frmShzTeiOut
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlNengappi)
        Me.Controls.Add(Me.gpbKomokuPrint)
        Me.JumenVisible = False
        Me.Name = "frmShzTeiOut"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Forward
        Me.Text = "提出資料出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.gpbKomokuPrint, 0)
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
        Me.Controls.SetChildIndex(Me.pnlNengappi, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        CType(Me.dgdReportListSheet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKomokuPrint.ResumeLayout(False)
        Me.pnlNengappi.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
