Partial Class frmShzKomonsakiSelectKoj
    Inherits Jalnorex.Ixvorio.Framework.UI.KomonsakiSelectBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblZeimusho As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents cboZeimusho As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblYoshiShurui As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents cboShinkokuShurui As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor

    ''' <summary>
    ''' Windows フォーム デザイナーに必要なメソッドです。
    ''' このメソッドの内容を
    ''' Windows フォーム デザイナーを使用して変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShzKomonsakiSelectKoj))
        Me.lblZeimusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboZeimusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.lblYoshiShurui = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.cboShinkokuShurui = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.dgdKomonsakiList.SuspendLayout()
        CType(Me.shtKomonsakiList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKomonsakiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch.SuspendLayout()
        CType(Me.cboZeimusho, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShinkokuShurui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'shtKomonsakiList
        '
        Me.shtKomonsakiList.AutoScroll = False
        '
        'shtKomonsakiList.Data
        '
        Me.shtKomonsakiList.Data = CType(resources.GetObject("shtKomonsakiList.Data"), GrapeCity.Win.ElTabelle.SheetData)
        '
        'txtKomonsakiSelect
        '
        Me.txtKomonsakiSelect.TabIndex = 0
        '
        'gpbSearch
        '
        Me.gpbSearch.Controls.Add(Me.lblZeimusho)
        Me.gpbSearch.Controls.Add(Me.cboZeimusho)
        Me.gpbSearch.Controls.Add(Me.lblYoshiShurui)
        Me.gpbSearch.Controls.Add(Me.cboShinkokuShurui)
        Me.gpbSearch.TabIndex = 1
        '
        'uclFunction
        '
        Me.uclFunction.F11Enabled = False
        '
        'uclHeader
        '
        Me.uclHeader.FormTitle = "顧問先選択"
        Me.uclHeader.GyomuName = "個人決算"
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'lblZeimusho
        '
        Me.lblZeimusho.JustifyFull = True
        Me.lblZeimusho.Location = New System.Drawing.Point(20, 32)
        Me.lblZeimusho.Name = "lblZeimusho"
        Me.lblZeimusho.Size = New System.Drawing.Size(100, 16)
        Me.lblZeimusho.TabIndex = 6
        Me.lblZeimusho.Text = "提出先税務署"
        '
        'cboZeimusho
        '
        Me.cboZeimusho.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Default]
        Me.cboZeimusho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeimusho.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "全て", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboZeimusho.Location = New System.Drawing.Point(124, 28)
        Me.cboZeimusho.Name = "cboZeimusho"
        Me.cboZeimusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeimusho.Size = New System.Drawing.Size(188, 24)
        Me.cboZeimusho.TabIndex = 0
        Me.cboZeimusho.Value = ""
        '
        'lblYoshiShurui
        '
        Me.lblYoshiShurui.JustifyFull = True
        Me.lblYoshiShurui.Location = New System.Drawing.Point(20, 64)
        Me.lblYoshiShurui.Name = "lblYoshiShurui"
        Me.lblYoshiShurui.Size = New System.Drawing.Size(100, 16)
        Me.lblYoshiShurui.TabIndex = 5
        Me.lblYoshiShurui.Text = "用紙の種類"
        '
        'cboShinkokuShurui
        '
        Me.cboShinkokuShurui.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Default]
        Me.cboShinkokuShurui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShinkokuShurui.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "全て", Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboShinkokuShurui.Location = New System.Drawing.Point(124, 60)
        Me.cboShinkokuShurui.Name = "cboShinkokuShurui"
        Me.cboShinkokuShurui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboShinkokuShurui.Size = New System.Drawing.Size(120, 24)
        Me.cboShinkokuShurui.TabIndex = 1
        Me.cboShinkokuShurui.Value = ""
        '
        'frmShzKomonsakiSelectKoj
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(866, 620)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.Name = "frmShzKomonsakiSelectKoj"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顧問先選択"
        Me.dgdKomonsakiList.ResumeLayout(False)
        CType(Me.shtKomonsakiList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKomonsakiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch.ResumeLayout(False)
        CType(Me.cboZeimusho, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShinkokuShurui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
