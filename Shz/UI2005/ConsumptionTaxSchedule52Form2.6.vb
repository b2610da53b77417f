Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.BaseGrid.Columns
Imports GrapeCity.Win.BaseGrid.Io
Imports GrapeCity.Win.BaseGrid.Events
Imports GrapeCity.Win.BaseGrid.Settings
Imports GrapeCity.Win.BaseGrid.ChildColumns
Imports GrapeCity.Win.BaseGrid.Templates
Imports GrapeCity.Win.BaseGrid.Panels
Imports GrapeCity.Win.BaseGrid.Settings.Appearance
Imports GrapeCity.Win.BaseGrid.Settings.Keyboard
Imports GrapeCity.Win.BaseGrid.Settings.Row
Imports GrapeCity.Win.BaseGrid.Events.ValueChanged
Imports GrapeCity.Win.BaseGrid.Filering
Imports GrapeCity.Win.BaseGrid.Sorting
Imports Common.Data.BaseDataSetMaster
Imports Common.Data.BaseDataSetXBRL
Imports Common.Data.BaseDataSetTransaction
Imports Common.Data.TableAdapters
Imports Common.Data.BaseDataSetP3Values
Imports GrapeCity.Win.Input.EventArg
Imports Common.CodeSyouhizei
Imports Common.Data
Imports Common.Data.BaseDataSetShz.ShzKihonJyoho
Imports Common.Data.BaseDataSetShz.ShzPerSnpJigyouKbnB03DataTable
Imports Common.Data.BaseDataSetShz.ShzPerSnpJigyouKbnB01DataTable
Imports Common.BLShz
Imports Common.UI

Partial Public Class frmShz8PerFuhyo52
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5_2Kingaku7A
        '
        Me.txtFhyo5_2Kingaku7A.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7A.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo5_2Kingaku7A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku7A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7A.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku7A.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5_2Kingaku7A.Location = New System.Drawing.Point(181, 91)
        Me.txtFhyo5_2Kingaku7A.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku7A.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku7A.Name = "txtFhyo5_2Kingaku7A"
        Me.txtFhyo5_2Kingaku7A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku7A.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku7A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7A.TabIndex = 29
        Me.txtFhyo5_2Kingaku7A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku7A.Value = Nothing
        '
        'lblFhyo5_2Kingaku9x1
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku9x1.Appearance = appearance1
        Me.lblFhyo5_2Kingaku9x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku9x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku9x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku9x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku9x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku9x1.Location = New System.Drawing.Point(25, 168)
        Me.lblFhyo5_2Kingaku9x1.Name = "lblFhyo5_2Kingaku9x1"
        Me.lblFhyo5_2Kingaku9x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku9x1.TabIndex = 36
        Me.lblFhyo5_2Kingaku9x1.Text = "第三種事業"
        '
        'lblFhyo5_2Kingaku9x2
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku9x2.Appearance = appearance11
        Me.lblFhyo5_2Kingaku9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku9x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku9x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku9x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku9x2.Location = New System.Drawing.Point(25, 186)
        Me.lblFhyo5_2Kingaku9x2.Name = "lblFhyo5_2Kingaku9x2"
        Me.lblFhyo5_2Kingaku9x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku9x2.TabIndex = 37
        Me.lblFhyo5_2Kingaku9x2.Text = "（製造業等）"
        '
        'txtFhyo5_2Kingaku9D
        '
        Me.txtFhyo5_2Kingaku9D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku9D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku9D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo5_2Kingaku9D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku9D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku9D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku9D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku9D.Location = New System.Drawing.Point(622, 173)
        Me.txtFhyo5_2Kingaku9D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku9D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku9D.Name = "txtFhyo5_2Kingaku9D"
        Me.txtFhyo5_2Kingaku9D.ReadOnly = True
        Me.txtFhyo5_2Kingaku9D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku9D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku9D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku9D.TabIndex = 42
        Me.txtFhyo5_2Kingaku9D.TabStop = False
        Me.txtFhyo5_2Kingaku9D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku9D.Value = Nothing
        '
        'txtFhyo5_2Kingaku8D
        '
        Me.txtFhyo5_2Kingaku8D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku8D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku8D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo5_2Kingaku8D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku8D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku8D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku8D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku8D.Location = New System.Drawing.Point(622, 132)
        Me.txtFhyo5_2Kingaku8D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku8D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku8D.Name = "txtFhyo5_2Kingaku8D"
        Me.txtFhyo5_2Kingaku8D.ReadOnly = True
        Me.txtFhyo5_2Kingaku8D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku8D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku8D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku8D.TabIndex = 37
        Me.txtFhyo5_2Kingaku8D.TabStop = False
        Me.txtFhyo5_2Kingaku8D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku8D.Value = Nothing
        '
        'txtFhyo5_2Kingaku7D
        '
        Me.txtFhyo5_2Kingaku7D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku7D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku7D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo5_2Kingaku7D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku7D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku7D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku7D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku7D.Location = New System.Drawing.Point(622, 91)
        Me.txtFhyo5_2Kingaku7D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku7D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku7D.Name = "txtFhyo5_2Kingaku7D"
        Me.txtFhyo5_2Kingaku7D.ReadOnly = True
        Me.txtFhyo5_2Kingaku7D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku7D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku7D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku7D.TabIndex = 32
        Me.txtFhyo5_2Kingaku7D.TabStop = False
        Me.txtFhyo5_2Kingaku7D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku7D.Value = Nothing
        '
        'txtFhyo5_2Kingaku6D
        '
        Me.txtFhyo5_2Kingaku6D.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku6D.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5_2Kingaku6D.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtFhyo5_2Kingaku6D.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5_2Kingaku6D.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6D.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6D.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtFhyo5_2Kingaku6D.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5_2Kingaku6D.Location = New System.Drawing.Point(622, 57)
        Me.txtFhyo5_2Kingaku6D.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5_2Kingaku6D.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5_2Kingaku6D.Name = "txtFhyo5_2Kingaku6D"
        Me.txtFhyo5_2Kingaku6D.ReadOnly = True
        Me.txtFhyo5_2Kingaku6D.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5_2Kingaku6D.Size = New System.Drawing.Size(142, 25)
        Me.txtFhyo5_2Kingaku6D.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5_2Kingaku6D.TabIndex = 28
        Me.txtFhyo5_2Kingaku6D.TabStop = False
        Me.txtFhyo5_2Kingaku6D.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5_2Kingaku6D.Value = Nothing
        '
        'lblKomokuBango9
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKomokuBango9.Appearance = appearance12
        Me.lblKomokuBango9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango9.Location = New System.Drawing.Point(158, 166)
        Me.lblKomokuBango9.Name = "lblKomokuBango9"
        Me.lblKomokuBango9.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango9.TabIndex = 38
        Me.lblKomokuBango9.Text = "⑨"
        '
        'lblKomokuBango8
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKomokuBango8.Appearance = appearance13
        Me.lblKomokuBango8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango8.Location = New System.Drawing.Point(158, 125)
        Me.lblKomokuBango8.Name = "lblKomokuBango8"
        Me.lblKomokuBango8.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango8.TabIndex = 30
        Me.lblKomokuBango8.Text = "⑧"
        '
        'lblFhyo5_2Kingaku8x2
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Top"
        Me.lblFhyo5_2Kingaku8x2.Appearance = appearance14
        Me.lblFhyo5_2Kingaku8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku8x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku8x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku8x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku8x2.Location = New System.Drawing.Point(25, 145)
        Me.lblFhyo5_2Kingaku8x2.Name = "lblFhyo5_2Kingaku8x2"
        Me.lblFhyo5_2Kingaku8x2.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku8x2.TabIndex = 29
        Me.lblFhyo5_2Kingaku8x2.Text = "（小売業）"
        '
        'lblFhyo5_2Kingaku8x1
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Bottom"
        Me.lblFhyo5_2Kingaku8x1.Appearance = appearance15
        Me.lblFhyo5_2Kingaku8x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku8x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku8x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku8x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku8x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku8x1.Location = New System.Drawing.Point(25, 125)
        Me.lblFhyo5_2Kingaku8x1.Name = "lblFhyo5_2Kingaku8x1"
        Me.lblFhyo5_2Kingaku8x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku8x1.TabIndex = 28
        Me.lblFhyo5_2Kingaku8x1.Text = "第二種事業"
        '
        'lblKomokuBango7
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKomokuBango7.Appearance = appearance16
        Me.lblKomokuBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango7.Location = New System.Drawing.Point(158, 84)
        Me.lblKomokuBango7.Name = "lblKomokuBango7"
        Me.lblKomokuBango7.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango7.TabIndex = 3
        Me.lblKomokuBango7.Text = "⑦"
        '
        'lblFhyo5_2Kingaku7x1
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku7x1.Appearance = appearance17
        Me.lblFhyo5_2Kingaku7x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku7x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku7x1.JustifyFull = True
        Me.lblFhyo5_2Kingaku7x1.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku7x1.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku7x1.Location = New System.Drawing.Point(25, 85)
        Me.lblFhyo5_2Kingaku7x1.Name = "lblFhyo5_2Kingaku7x1"
        Me.lblFhyo5_2Kingaku7x1.Size = New System.Drawing.Size(132, 20)
        Me.lblFhyo5_2Kingaku7x1.TabIndex = 20
        Me.lblFhyo5_2Kingaku7x1.Text = "第一種事業"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(24, 165)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine14.TabIndex = 68
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(24, 124)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine15.TabIndex = 67
        Me.JalnorexLine15.TabStop = False
        '
        'lblFhyo5_2Kingaku6
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku6.Appearance = appearance18
        Me.lblFhyo5_2Kingaku6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku6.JustifyFull = True
        Me.lblFhyo5_2Kingaku6.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku6.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku6.Location = New System.Drawing.Point(2, 43)
        Me.lblFhyo5_2Kingaku6.Name = "lblFhyo5_2Kingaku6"
        Me.lblFhyo5_2Kingaku6.Size = New System.Drawing.Size(155, 40)
        Me.lblFhyo5_2Kingaku6.TabIndex = 12
        Me.lblFhyo5_2Kingaku6.Text = "事業区分別の合計額"
        '
        'lblKomokuBango6
        '
        appearance19.TextHAlignAsString = "Center"
        appearance19.TextVAlignAsString = "Middle"
        Me.lblKomokuBango6.Appearance = appearance19
        Me.lblKomokuBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango6.Location = New System.Drawing.Point(158, 43)
        Me.lblKomokuBango6.Name = "lblKomokuBango6"
        Me.lblKomokuBango6.Size = New System.Drawing.Size(20, 40)
        Me.lblKomokuBango6.TabIndex = 13
        Me.lblKomokuBango6.Text = "⑥"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(157, 42)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 246)
        Me.JalnorexLine17.TabIndex = 65
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(24, 83)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(798, 1)
        Me.JalnorexLine27.TabIndex = 63
        Me.JalnorexLine27.TabStop = False
        '
        'lblInput3Sub1KbnD2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnD2.Appearance = appearance2
        Me.lblInput3Sub1KbnD2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnD2.Location = New System.Drawing.Point(620, 22)
        Me.lblInput3Sub1KbnD2.Name = "lblInput3Sub1KbnD2"
        Me.lblInput3Sub1KbnD2.Size = New System.Drawing.Size(200, 20)
        Me.lblInput3Sub1KbnD2.TabIndex = 11
        Me.lblInput3Sub1KbnD2.Text = "（Ａ＋Ｂ＋Ｃ）"
        '
        'lblInput3Sub1KbnD1
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnD1.Appearance = appearance3
        Me.lblInput3Sub1KbnD1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnD1.Location = New System.Drawing.Point(620, 2)
        Me.lblInput3Sub1KbnD1.Name = "lblInput3Sub1KbnD1"
        Me.lblInput3Sub1KbnD1.Size = New System.Drawing.Size(200, 20)
        Me.lblInput3Sub1KbnD1.TabIndex = 4
        Me.lblInput3Sub1KbnD1.Text = "合計 Ｄ"
        '
        'lblInput3Sub1KbnC2
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnC2.Appearance = appearance4
        Me.lblInput3Sub1KbnC2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnC2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnC2.Location = New System.Drawing.Point(473, 22)
        Me.lblInput3Sub1KbnC2.Name = "lblInput3Sub1KbnC2"
        Me.lblInput3Sub1KbnC2.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnC2.TabIndex = 10
        Me.lblInput3Sub1KbnC2.Text = "Ｃ"
        '
        'lblInput3Sub1KbnC1
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnC1.Appearance = appearance5
        Me.lblInput3Sub1KbnC1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnC1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnC1.Location = New System.Drawing.Point(473, 2)
        Me.lblInput3Sub1KbnC1.Name = "lblInput3Sub1KbnC1"
        Me.lblInput3Sub1KbnC1.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnC1.TabIndex = 3
        Me.lblInput3Sub1KbnC1.Text = "税率6.3％適用分"
        '
        'lblInput3Sub1KbnB2
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnB2.Appearance = appearance6
        Me.lblInput3Sub1KbnB2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnB2.Location = New System.Drawing.Point(326, 22)
        Me.lblInput3Sub1KbnB2.Name = "lblInput3Sub1KbnB2"
        Me.lblInput3Sub1KbnB2.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnB2.TabIndex = 9
        Me.lblInput3Sub1KbnB2.Text = "Ｂ"
        '
        'lblInput3Sub1KbnB1
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnB1.Appearance = appearance7
        Me.lblInput3Sub1KbnB1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnB1.Location = New System.Drawing.Point(326, 2)
        Me.lblInput3Sub1KbnB1.Name = "lblInput3Sub1KbnB1"
        Me.lblInput3Sub1KbnB1.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnB1.TabIndex = 2
        Me.lblInput3Sub1KbnB1.Text = "税率４％適用分"
        '
        'lblInput3Sub1KbnA2
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1KbnA2.Appearance = appearance20
        Me.lblInput3Sub1KbnA2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnA2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnA2.Location = New System.Drawing.Point(179, 22)
        Me.lblInput3Sub1KbnA2.Name = "lblInput3Sub1KbnA2"
        Me.lblInput3Sub1KbnA2.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnA2.TabIndex = 8
        Me.lblInput3Sub1KbnA2.Text = "Ａ"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine28.Location = New System.Drawing.Point(619, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine28.TabIndex = 55
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(472, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine29.TabIndex = 54
        Me.JalnorexLine29.TabStop = False
        '
        'lblInput3Sub1KbnA1
        '
        appearance21.TextHAlignAsString = "Center"
        appearance21.TextVAlignAsString = "Bottom"
        Me.lblInput3Sub1KbnA1.Appearance = appearance21
        Me.lblInput3Sub1KbnA1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1KbnA1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1KbnA1.Location = New System.Drawing.Point(179, 2)
        Me.lblInput3Sub1KbnA1.Name = "lblInput3Sub1KbnA1"
        Me.lblInput3Sub1KbnA1.Size = New System.Drawing.Size(144, 20)
        Me.lblInput3Sub1KbnA1.TabIndex = 1
        Me.lblInput3Sub1KbnA1.Text = "税率３％適用分"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(325, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine30.TabIndex = 53
        Me.JalnorexLine30.TabStop = False
        '
        'lblInput3Sub1Komoku
        '
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblInput3Sub1Komoku.Appearance = appearance22
        Me.lblInput3Sub1Komoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblInput3Sub1Komoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput3Sub1Komoku.JustifyFull = True
        Me.lblInput3Sub1Komoku.JustifyPaddingLeft = 20
        Me.lblInput3Sub1Komoku.JustifyPaddingRight = 20
        Me.lblInput3Sub1Komoku.Location = New System.Drawing.Point(2, 2)
        Me.lblInput3Sub1Komoku.Name = "lblInput3Sub1Komoku"
        Me.lblInput3Sub1Komoku.Size = New System.Drawing.Size(176, 40)
        Me.lblInput3Sub1Komoku.TabIndex = 0
        Me.lblInput3Sub1Komoku.Text = "項目"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(178, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 289)
        Me.JalnorexLine31.TabIndex = 51
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 42)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine32.TabIndex = 52
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine33.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(821, 2)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 286)
        Me.JalnorexLine33.TabIndex = 7
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine34.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(2, 288)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine34.TabIndex = 59
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine35.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine35.TabIndex = 1
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine36.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine36.LineWidth = 2
    End Sub

#End Region

End Class
