Option Strict Off
Option Explicit On

''' <summary>
''' 表別表五
''' </summary>
Partial Public Class frmShz8PerFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "Visual Studio Form Designer generated code."

    '要求されたメソッドであり、コード エディタで変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFhyo5Kingaku2
        '
        Me.txtFhyo5Kingaku2.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Kingaku2.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Kingaku2.Name = "txtFhyo5Kingaku2"
        Me.txtFhyo5Kingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtFhyo5Kingaku2.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Kingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku2.TabIndex = 1
        Me.txtFhyo5Kingaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Kingaku2.Value = Nothing
        '
        'txtFhyo5KazeiUriage6
        '
        Me.txtFhyo5KazeiUriage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5KazeiUriage6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5KazeiUriage6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5KazeiUriage6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage6.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5KazeiUriage6.Location = New System.Drawing.Point(247, 247)
        Me.txtFhyo5KazeiUriage6.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage6.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage6.Name = "txtFhyo5KazeiUriage6"
        Me.txtFhyo5KazeiUriage6.ReadOnly = True
        Me.txtFhyo5KazeiUriage6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtFhyo5KazeiUriage6.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage6.TabIndex = 6
        Me.txtFhyo5KazeiUriage6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5KazeiUriage6.Value = Nothing
        '
        'txtFhyo5Shouhizei12
        '
        Me.txtFhyo5Shouhizei12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Shouhizei12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei12.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Shouhizei12.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Shouhizei12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei12.Location = New System.Drawing.Point(568, 247)
        Me.txtFhyo5Shouhizei12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei12.Name = "txtFhyo5Shouhizei12"
        Me.txtFhyo5Shouhizei12.ReadOnly = True
        Me.txtFhyo5Shouhizei12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtFhyo5Shouhizei12.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei12.TabIndex = 7
        Me.txtFhyo5Shouhizei12.TabStop = False
        Me.txtFhyo5Shouhizei12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Shouhizei12.Value = Nothing
        '
        'txtFhyo5Kingaku5
        '
        Me.txtFhyo5Kingaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Kingaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Kingaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Kingaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Kingaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Kingaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Kingaku5.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Kingaku5.Location = New System.Drawing.Point(568, 164)
        Me.txtFhyo5Kingaku5.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Kingaku5.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Kingaku5.Name = "txtFhyo5Kingaku5"
        Me.txtFhyo5Kingaku5.ReadOnly = True
        Me.txtFhyo5Kingaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtFhyo5Kingaku5.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Kingaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku5.TabIndex = 5
        Me.txtFhyo5Kingaku5.TabStop = False
        Me.txtFhyo5Kingaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Kingaku5.Value = Nothing
        '
        'txtFhyo5Kingaku4
        '
        Me.txtFhyo5Kingaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Kingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Kingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Kingaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFhyo5Kingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Kingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Kingaku4.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Kingaku4.Location = New System.Drawing.Point(568, 125)
        Me.txtFhyo5Kingaku4.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Kingaku4.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Kingaku4.Name = "txtFhyo5Kingaku4"
        Me.txtFhyo5Kingaku4.ReadOnly = True
        Me.txtFhyo5Kingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtFhyo5Kingaku4.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Kingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku4.TabIndex = 3
        Me.txtFhyo5Kingaku4.TabStop = False
        Me.txtFhyo5Kingaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Kingaku4.Value = Nothing
        '
        'txtFhyo5Kingaku1
        '
        Me.txtFhyo5Kingaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Kingaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Kingaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtFhyo5Kingaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Kingaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Kingaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Kingaku1.Location = New System.Drawing.Point(568, 12)
        Me.txtFhyo5Kingaku1.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Kingaku1.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Kingaku1.Name = "txtFhyo5Kingaku1"
        Me.txtFhyo5Kingaku1.ReadOnly = True
        Me.txtFhyo5Kingaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.AllCalculates, GrapeCity.Win.Input.KeyActions.EditModeOn, GrapeCity.Win.Input.KeyActions.EditModeOff})
        Me.txtFhyo5Kingaku1.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Kingaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Kingaku1.TabIndex = 0
        Me.txtFhyo5Kingaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFhyo5Kingaku1.Value = Nothing
        '
        'lblKomokuBango26
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKomokuBango26.Appearance = Appearance8
        Me.lblKomokuBango26.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango26.Location = New System.Drawing.Point(534, 759)
        Me.lblKomokuBango26.Name = "lblKomokuBango26"
        Me.lblKomokuBango26.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango26.TabIndex = 116
        Me.lblKomokuBango26.Text = "26"
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine31.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine31.Location = New System.Drawing.Point(559, 759)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine31.TabIndex = 115
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine30.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine30.Location = New System.Drawing.Point(559, 730)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine30.TabIndex = 113
        Me.JalnorexLine30.TabStop = False
        '
        'lblKomokuBango24
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKomokuBango24.Appearance = Appearance4
        Me.lblKomokuBango24.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango24.Location = New System.Drawing.Point(535, 701)
        Me.lblKomokuBango24.Name = "lblKomokuBango24"
        Me.lblKomokuBango24.Size = New System.Drawing.Size(25, 30)
        Me.lblKomokuBango24.TabIndex = 112
        Me.lblKomokuBango24.Text = "24"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine29.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine29.Location = New System.Drawing.Point(559, 701)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine29.TabIndex = 111
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine28.Location = New System.Drawing.Point(559, 672)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine28.TabIndex = 109
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine27.Location = New System.Drawing.Point(559, 643)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine27.TabIndex = 107
        Me.JalnorexLine27.TabStop = False
        '
        'lblKomokuBango21
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKomokuBango21.Appearance = Appearance1
        Me.lblKomokuBango21.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango21.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango21.Location = New System.Drawing.Point(535, 614)
        Me.lblKomokuBango21.Name = "lblKomokuBango21"
        Me.lblKomokuBango21.Size = New System.Drawing.Size(25, 30)
        Me.lblKomokuBango21.TabIndex = 98
        Me.lblKomokuBango21.Text = "21"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine23.Location = New System.Drawing.Point(559, 614)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine23.TabIndex = 97
        Me.JalnorexLine23.TabStop = False
        '
        'lblKomokuBango20
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKomokuBango20.Appearance = Appearance5
        Me.lblKomokuBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango20.Location = New System.Drawing.Point(535, 585)
        Me.lblKomokuBango20.Name = "lblKomokuBango20"
        Me.lblKomokuBango20.Size = New System.Drawing.Size(25, 30)
        Me.lblKomokuBango20.TabIndex = 96
        Me.lblKomokuBango20.Text = "⑳"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine22.Location = New System.Drawing.Point(559, 585)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine22.TabIndex = 95
        Me.JalnorexLine22.TabStop = False
        '
        'lblKomokuBango19
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKomokuBango19.Appearance = Appearance2
        Me.lblKomokuBango19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango19.Location = New System.Drawing.Point(535, 546)
        Me.lblKomokuBango19.Name = "lblKomokuBango19"
        Me.lblKomokuBango19.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango19.TabIndex = 74
        Me.lblKomokuBango19.Text = "⑲"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine20.Location = New System.Drawing.Point(559, 546)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine20.TabIndex = 91
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine18.Location = New System.Drawing.Point(559, 507)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine18.TabIndex = 85
        Me.JalnorexLine18.TabStop = False
        '
        'lblKojoTaishoShiireKeisanshikiKubun
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoShiireKeisanshikiKubun.Appearance = Appearance6
        Me.lblKojoTaishoShiireKeisanshikiKubun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoShiireKeisanshikiKubun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKojoTaishoShiireKeisanshikiKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoShiireKeisanshikiKubun.JustifyFull = True
        Me.lblKojoTaishoShiireKeisanshikiKubun.JustifyPaddingLeft = 10
        Me.lblKojoTaishoShiireKeisanshikiKubun.JustifyPaddingRight = 10
        Me.lblKojoTaishoShiireKeisanshikiKubun.Location = New System.Drawing.Point(24, 468)
        Me.lblKojoTaishoShiireKeisanshikiKubun.Name = "lblKojoTaishoShiireKeisanshikiKubun"
        Me.lblKojoTaishoShiireKeisanshikiKubun.Size = New System.Drawing.Size(537, 40)
        Me.lblKojoTaishoShiireKeisanshikiKubun.TabIndex = 67
        Me.lblKojoTaishoShiireKeisanshikiKubun.Text = "控除対象仕入税額の計算式区分"
        '
        'lblKomokuBango11
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKomokuBango11.Appearance = Appearance3
        Me.lblKomokuBango11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango11.Location = New System.Drawing.Point(214, 429)
        Me.lblKomokuBango11.Name = "lblKomokuBango11"
        Me.lblKomokuBango11.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango11.TabIndex = 61
        Me.lblKomokuBango11.Text = "⑪"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine16.Location = New System.Drawing.Point(559, 429)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine16.TabIndex = 80
        Me.JalnorexLine16.TabStop = False
        '
        'lblKomokuBango10
        '
        Appearance9.BorderColor = System.Drawing.Color.Black
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKomokuBango10.Appearance = Appearance9
        Me.lblKomokuBango10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango10.Location = New System.Drawing.Point(214, 390)
        Me.lblKomokuBango10.Name = "lblKomokuBango10"
        Me.lblKomokuBango10.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango10.TabIndex = 54
        Me.lblKomokuBango10.Text = "⑩"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine15.Location = New System.Drawing.Point(559, 390)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine15.TabIndex = 78
        Me.JalnorexLine15.TabStop = False
        '
        'lblKomokuBango9
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKomokuBango9.Appearance = Appearance10
        Me.lblKomokuBango9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango9.Location = New System.Drawing.Point(214, 351)
        Me.lblKomokuBango9.Name = "lblKomokuBango9"
        Me.lblKomokuBango9.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango9.TabIndex = 47
        Me.lblKomokuBango9.Text = "⑨"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine14.Location = New System.Drawing.Point(559, 351)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine14.TabIndex = 76
        Me.JalnorexLine14.TabStop = False
        '
        'lblKomokuBango8
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKomokuBango8.Appearance = Appearance7
        Me.lblKomokuBango8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango8.Location = New System.Drawing.Point(214, 312)
        Me.lblKomokuBango8.Name = "lblKomokuBango8"
        Me.lblKomokuBango8.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango8.TabIndex = 41
        Me.lblKomokuBango8.Text = "⑧"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine13.Location = New System.Drawing.Point(559, 312)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine13.TabIndex = 74
        Me.JalnorexLine13.TabStop = False
        '
        'lblFhyo5KazeiUriage6
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage6.Appearance = Appearance12
        Me.lblFhyo5KazeiUriage6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFhyo5KazeiUriage6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage6.JustifyFull = True
        Me.lblFhyo5KazeiUriage6.Location = New System.Drawing.Point(48, 234)
        Me.lblFhyo5KazeiUriage6.Name = "lblFhyo5KazeiUriage6"
        Me.lblFhyo5KazeiUriage6.Size = New System.Drawing.Size(167, 40)
        Me.lblFhyo5KazeiUriage6.TabIndex = 27
        Me.lblFhyo5KazeiUriage6.Text = "事業区分別の合計額"
        '
        'lblKbn
        '
        Appearance13.BorderColor = System.Drawing.Color.Black
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKbn.Appearance = Appearance13
        Me.lblKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.JustifyPaddingLeft = 25
        Me.lblKbn.JustifyPaddingRight = 25
        Me.lblKbn.Location = New System.Drawing.Point(48, 195)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(191, 40)
        Me.lblKbn.TabIndex = 24
        Me.lblKbn.Text = "区分"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine11.Location = New System.Drawing.Point(559, 273)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine11.TabIndex = 67
        Me.JalnorexLine11.TabStop = False
        '
        'lblKomokuBango7
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKomokuBango7.Appearance = Appearance11
        Me.lblKomokuBango7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango7.Location = New System.Drawing.Point(214, 273)
        Me.lblKomokuBango7.Name = "lblKomokuBango7"
        Me.lblKomokuBango7.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango7.TabIndex = 34
        Me.lblKomokuBango7.Text = "⑦"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine10.Location = New System.Drawing.Point(559, 234)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine10.TabIndex = 65
        Me.JalnorexLine10.TabStop = False
        '
        'lblKomokuBango6
        '
        Appearance14.BorderColor = System.Drawing.Color.Black
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKomokuBango6.Appearance = Appearance14
        Me.lblKomokuBango6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango6.Location = New System.Drawing.Point(214, 234)
        Me.lblKomokuBango6.Name = "lblKomokuBango6"
        Me.lblKomokuBango6.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango6.TabIndex = 28
        Me.lblKomokuBango6.Text = "⑥"
        '
        'lblKomokuBango5
        '
        Appearance15.BorderColor = System.Drawing.Color.Black
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKomokuBango5.Appearance = Appearance15
        Me.lblKomokuBango5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

#End Region

End Class
