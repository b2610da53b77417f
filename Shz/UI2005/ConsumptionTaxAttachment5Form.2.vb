Partial Public Class frmShz6ShuFuhyo5
    Inherits frmShz8PerTreePageBase


#Region "項目番号／マル数字記号ラベル初期化処理"
    ''' -----------------------------------------------------
    ''' <summary>
    '''     項目番号／マル数字記号ラベルの初期化処理(InitializeComponent)を行います。</summary>
    ''' -----------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '____________________________________________________________________
        'lblKomokuBango34MaruKigo
        '
        Me.lblKomokuBango34MaruKigo.Name = "lblKomokuBango34MaruKigo"
        Me.lblKomokuBango34MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango34MaruKigo.TabIndex = 1800
        Me.lblKomokuBango34MaruKigo.TabStop = False
        Me.lblKomokuBango34MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft

        '____________________________________________________________________
        'lblKomokuBango33MaruKigo
        '
        Me.lblKomokuBango33MaruKigo.BackColor = System.Drawing.SystemColors.Control
        Me.lblKomokuBango33MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango33MaruKigo.IsEllipse = True
        Me.lblKomokuBango33MaruKigo.Location = New System.Drawing.Point(540, 967)
        Me.lblKomokuBango33MaruKigo.Name = "lblKomokuBango33MaruKigo"
        Me.lblKomokuBango33MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango33MaruKigo.TabIndex = 1799
        Me.lblKomokuBango33MaruKigo.TabStop = False
        Me.lblKomokuBango33MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft

        '____________________________________________________________________
        'lblKomokuBango32MaruKigo
        '
        Me.lblKomokuBango32MaruKigo.BackColor = System.Drawing.Color.LightGray
        Me.lblKomokuBango32MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango32MaruKigo.IsEllipse = True
        Me.lblKomokuBango32MaruKigo.Location = New System.Drawing.Point(540, 938)
        Me.lblKomokuBango32MaruKigo.Name = "lblKomokuBango32MaruKigo"
        Me.lblKomokuBango32MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango32MaruKigo.TabIndex = 1798
        Me.lblKomokuBango32MaruKigo.TabStop = False
        Me.lblKomokuBango32MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft

        '____________________________________________________________________
        'lblKomokuBango36x1
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblKomokuBango36x1.Appearance = Appearance87
        Me.lblKomokuBango36x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango36x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango36x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.lblKomokuBango36x1.Location = New System.Drawing.Point(534, 1046)
        Me.lblKomokuBango36x1.Name = "lblKomokuBango36x1"
        Me.lblKomokuBango36x1.Size = New System.Drawing.Size(26, 30)
        Me.lblKomokuBango36x1.TabIndex = 1797
        Me.lblKomokuBango36x1.Text = "36"

        '____________________________________________________________________
        'lblKomokuBango31MaruKigo
        '
        Me.lblKomokuBango31MaruKigo.BackColor = System.Drawing.SystemColors.Control
        Me.lblKomokuBango31MaruKigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKomokuBango31MaruKigo.IsEllipse = True
        Me.lblKomokuBango31MaruKigo.Location = New System.Drawing.Point(540, 909)
        Me.lblKomokuBango31MaruKigo.Name = "lblKomokuBango31MaruKigo"
        Me.lblKomokuBango31MaruKigo.Size = New System.Drawing.Size(14, 14)
        Me.lblKomokuBango31MaruKigo.TabIndex = 1792
        Me.lblKomokuBango31MaruKigo.TabStop = False
        Me.lblKomokuBango31MaruKigo.TextAlign = System.Drawing.ContentAlignment.TopLeft

        '____________________________________________________________________
        'JalnorexLine63
        '
        Me.JalnorexLine63.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine63.Location = New System.Drawing.Point(559, 1017)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine63.TabIndex = 1790
        Me.JalnorexLine63.TabStop = False

        '____________________________________________________________________
        'txtFhyo5Sanshutsu33
        '
        Me.txtFhyo5Sanshutsu33.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu33.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5Sanshutsu33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu33.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu33.Location = New System.Drawing.Point(568, 962)
        Me.txtFhyo5Sanshutsu33.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu33.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu33.Name = "txtFhyo5Sanshutsu33"
        Me.txtFhyo5Sanshutsu33.ReadOnly = True
        Me.txtFhyo5Sanshutsu33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu33.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu33.TabIndex = 40
        Me.txtFhyo5Sanshutsu33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu33.Value = Nothing

        '____________________________________________________________________
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.Location = New System.Drawing.Point(559, 959)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine62.TabIndex = 1788
        Me.JalnorexLine62.TabStop = False

        '____________________________________________________________________
        'txtFhyo5Sanshutsu30
        '
        Me.txtFhyo5Sanshutsu30.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu30.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5Sanshutsu30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu30.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu30.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu30.Location = New System.Drawing.Point(568, 875)
        Me.txtFhyo5Sanshutsu30.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu30.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu30.Name = "txtFhyo5Sanshutsu30"
        Me.txtFhyo5Sanshutsu30.ReadOnly = True
        Me.txtFhyo5Sanshutsu30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu30.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu30.TabIndex = 37
        Me.txtFhyo5Sanshutsu30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu30.Value = Nothing

        '____________________________________________________________________
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine61.Location = New System.Drawing.Point(559, 872)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine61.TabIndex = 1786
        Me.JalnorexLine61.TabStop = False

        '____________________________________________________________________
        'txtFhyo5Sanshutsu26
        '
        Me.txtFhyo5Sanshutsu26.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Sanshutsu26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Sanshutsu26.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5Sanshutsu26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Sanshutsu26.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Sanshutsu26.Location = New System.Drawing.Point(568, 759)
        Me.txtFhyo5Sanshutsu26.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Sanshutsu26.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Sanshutsu26.Name = "txtFhyo5Sanshutsu26"
        Me.txtFhyo5Sanshutsu26.ReadOnly = True
        Me.txtFhyo5Sanshutsu26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Sanshutsu26.Size = New System.Drawing.Size(160, 24)
        Me.txtFhyo5Sanshutsu26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Sanshutsu26.TabIndex = 33
        Me.txtFhyo5Sanshutsu26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Sanshutsu26.Value = Nothing

        '____________________________________________________________________
        'JalnorexLine60
        '
        Me.JalnorexLine60.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine60.Location = New System.Drawing.Point(559, 756)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(178, 30)
        Me.JalnorexLine60.TabIndex = 1784
        Me.JalnorexLine60.TabStop = False

        '____________________________________________________________________
        'lblKomokuBango20
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblKomokuBango20.Appearance = Appearance88
        Me.lblKomokuBango20.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKomokuBango20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKomokuBango20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuBango20.Location = New System.Drawing.Point(535, 546)
        Me.lblKomokuBango20.Name = "lblKomokuBango20"
        Me.lblKomokuBango20.Size = New System.Drawing.Size(25, 40)
        Me.lblKomokuBango20.TabIndex = 96
        Me.lblKomokuBango20.Text = "⑳"

        '____________________________________________________________________
        'txtFhyo5Shouhizei19
        '
        Me.txtFhyo5Shouhizei19.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5Shouhizei19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5Shouhizei19.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5Shouhizei19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5Shouhizei19.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtFhyo5Shouhizei19.Location = New System.Drawing.Point(568, 476)
        Me.txtFhyo5Shouhizei19.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5Shouhizei19.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5Shouhizei19.Name = "txtFhyo5Shouhizei19"
        Me.txtFhyo5Shouhizei19.ReadOnly = True
        Me.txtFhyo5Shouhizei19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5Shouhizei19.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5Shouhizei19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5Shouhizei19.TabIndex = 25
        Me.txtFhyo5Shouhizei19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5Shouhizei19.Value = Nothing

        '____________________________________________________________________
        'txtFhyo5UriageRate12
        '
        Me.txtFhyo5UriageRate12.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtFhyo5UriageRate12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate12.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5UriageRate12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5UriageRate12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "0.0", "")
        Me.txtFhyo5UriageRate12.Location = New System.Drawing.Point(431, 476)
        Me.txtFhyo5UriageRate12.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtFhyo5UriageRate12.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5UriageRate12.Name = "txtFhyo5UriageRate12"
        Me.txtFhyo5UriageRate12.ReadOnly = True
        Me.txtFhyo5UriageRate12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5UriageRate12.Size = New System.Drawing.Size(90, 25)
        Me.txtFhyo5UriageRate12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5UriageRate12.TabIndex = 24
        Me.txtFhyo5UriageRate12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5UriageRate12.Value = Nothing

        '____________________________________________________________________
        'txtFhyo5KazeiUriage12
        '
        Me.txtFhyo5KazeiUriage12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFhyo5KazeiUriage12.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFhyo5KazeiUriage12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFhyo5KazeiUriage12.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtFhyo5KazeiUriage12.Location = New System.Drawing.Point(247, 476)
        Me.txtFhyo5KazeiUriage12.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtFhyo5KazeiUriage12.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtFhyo5KazeiUriage12.Name = "txtFhyo5KazeiUriage12"
        Me.txtFhyo5KazeiUriage12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtFhyo5KazeiUriage12.Size = New System.Drawing.Size(160, 25)
        Me.txtFhyo5KazeiUriage12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFhyo5KazeiUriage12.TabIndex = 23
        Me.txtFhyo5KazeiUriage12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFhyo5KazeiUriage12.Value = Nothing

        '____________________________________________________________________
        'JalnorexLine57
        '
        Me.JalnorexLine57.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine57.Location = New System.Drawing.Point(414, 468)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(122, 40)
        Me.JalnorexLine57.TabIndex = 1781
        Me.JalnorexLine57.TabStop = False

        '____________________________________________________________________
        'JalnorexLine58
        '
        Me.JalnorexLine58.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine58.Location = New System.Drawing.Point(238, 468)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(177, 40)
        Me.JalnorexLine58.TabIndex = 1783
        Me.JalnorexLine58.TabStop = False

        '____________________________________________________________________
        'JalnorexLine59
        '
        Me.JalnorexLine59.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine59.Location = New System.Drawing.Point(559, 468)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine59.TabIndex = 1782
        Me.JalnorexLine59.TabStop = False

        '____________________________________________________________________
        'lblFhyo5KazeiUriage12x2
        '
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage12x2.Appearance = Appearance89
        Me.lblFhyo5KazeiUriage12x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage12x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage12x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage12x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage12x2.Location = New System.Drawing.Point(128, 469)
        Me.lblFhyo5KazeiUriage12x2.Name = "lblFhyo5KazeiUriage12x2"
        Me.lblFhyo5KazeiUriage12x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage12x2.TabIndex = 1777
        Me.lblFhyo5KazeiUriage12x2.Text = "不動産業"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage12x3
        '
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage12x3.Appearance = Appearance90
        Me.lblFhyo5KazeiUriage12x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage12x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage12x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage12x3.Location = New System.Drawing.Point(206, 469)
        Me.lblFhyo5KazeiUriage12x3.Name = "lblFhyo5KazeiUriage12x3"
        Me.lblFhyo5KazeiUriage12x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage12x3.TabIndex = 1776
        Me.lblFhyo5KazeiUriage12x3.Text = ")"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage12x1
        '
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage12x1.Appearance = Appearance91
        Me.lblFhyo5KazeiUriage12x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage12x1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage12x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage12x1.Location = New System.Drawing.Point(49, 469)
        Me.lblFhyo5KazeiUriage12x1.Name = "lblFhyo5KazeiUriage12x1"
        Me.lblFhyo5KazeiUriage12x1.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage12x1.TabIndex = 1775
        Me.lblFhyo5KazeiUriage12x1.Text = "第六種事業("

        '____________________________________________________________________
        'JalnorexLine56
        '
        Me.JalnorexLine56.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine56.Location = New System.Drawing.Point(48, 468)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(167, 40)
        Me.JalnorexLine56.TabIndex = 1774
        Me.JalnorexLine56.TabStop = False

        '____________________________________________________________________
        'JalnorexLine55
        '
        Me.JalnorexLine55.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine55.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine55.Location = New System.Drawing.Point(559, 468)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(178, 40)
        Me.JalnorexLine55.TabIndex = 1773
        Me.JalnorexLine55.TabStop = False

        '____________________________________________________________________
        'lblFhyo5Sanshutsu20Unit
        '
        Me.lblFhyo5Sanshutsu20Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Sanshutsu20Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Sanshutsu20Unit.Location = New System.Drawing.Point(716, 548)
        Me.lblFhyo5Sanshutsu20Unit.Name = "lblFhyo5Sanshutsu20Unit"
        Me.lblFhyo5Sanshutsu20Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5Sanshutsu20Unit.TabIndex = 1772
        Me.lblFhyo5Sanshutsu20Unit.Text = "円"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage6Unit
        '
        Me.lblFhyo5KazeiUriage6Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage6Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage6Unit.Location = New System.Drawing.Point(394, 236)
        Me.lblFhyo5KazeiUriage6Unit.Name = "lblFhyo5KazeiUriage6Unit"
        Me.lblFhyo5KazeiUriage6Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5KazeiUriage6Unit.TabIndex = 1771
        Me.lblFhyo5KazeiUriage6Unit.Text = "円"

        '____________________________________________________________________
        'lblFhyo5Shouhizei13Unit
        '
        Me.lblFhyo5Shouhizei13Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Shouhizei13Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Shouhizei13Unit.Location = New System.Drawing.Point(716, 236)
        Me.lblFhyo5Shouhizei13Unit.Name = "lblFhyo5Shouhizei13Unit"
        Me.lblFhyo5Shouhizei13Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5Shouhizei13Unit.TabIndex = 1770
        Me.lblFhyo5Shouhizei13Unit.Text = "円"

        '____________________________________________________________________
        'lblFhyo5Kingaku1Unit
        '
        Me.lblFhyo5Kingaku1Unit.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5Kingaku1Unit.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5Kingaku1Unit.Location = New System.Drawing.Point(716, 1)
        Me.lblFhyo5Kingaku1Unit.Name = "lblFhyo5Kingaku1Unit"
        Me.lblFhyo5Kingaku1Unit.Size = New System.Drawing.Size(13, 11)
        Me.lblFhyo5Kingaku1Unit.TabIndex = 1768
        Me.lblFhyo5Kingaku1Unit.Text = "円"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage11x2
        '
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage11x2.Appearance = Appearance92
        Me.lblFhyo5KazeiUriage11x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage11x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage11x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage11x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage11x2.Location = New System.Drawing.Point(128, 430)
        Me.lblFhyo5KazeiUriage11x2.Name = "lblFhyo5KazeiUriage11x2"
        Me.lblFhyo5KazeiUriage11x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage11x2.TabIndex = 750
        Me.lblFhyo5KazeiUriage11x2.Text = "サービス業等"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage10x2
        '
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage10x2.Appearance = Appearance93
        Me.lblFhyo5KazeiUriage10x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage10x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage10x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage10x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage10x2.Location = New System.Drawing.Point(128, 391)
        Me.lblFhyo5KazeiUriage10x2.Name = "lblFhyo5KazeiUriage10x2"
        Me.lblFhyo5KazeiUriage10x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage10x2.TabIndex = 749
        Me.lblFhyo5KazeiUriage10x2.Text = "その他"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage9x2
        '
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage9x2.Appearance = Appearance94
        Me.lblFhyo5KazeiUriage9x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage9x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage9x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage9x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage9x2.Location = New System.Drawing.Point(128, 352)
        Me.lblFhyo5KazeiUriage9x2.Name = "lblFhyo5KazeiUriage9x2"
        Me.lblFhyo5KazeiUriage9x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage9x2.TabIndex = 748
        Me.lblFhyo5KazeiUriage9x2.Text = "製造業等"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage8x2
        '
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage8x2.Appearance = Appearance95
        Me.lblFhyo5KazeiUriage8x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage8x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage8x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage8x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage8x2.Location = New System.Drawing.Point(128, 313)
        Me.lblFhyo5KazeiUriage8x2.Name = "lblFhyo5KazeiUriage8x2"
        Me.lblFhyo5KazeiUriage8x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage8x2.TabIndex = 747
        Me.lblFhyo5KazeiUriage8x2.Text = "小売業"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage7x2
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage7x2.Appearance = Appearance96
        Me.lblFhyo5KazeiUriage7x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage7x2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage7x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage7x2.JustifyFull = True
        Me.lblFhyo5KazeiUriage7x2.Location = New System.Drawing.Point(128, 274)
        Me.lblFhyo5KazeiUriage7x2.Name = "lblFhyo5KazeiUriage7x2"
        Me.lblFhyo5KazeiUriage7x2.Size = New System.Drawing.Size(78, 38)
        Me.lblFhyo5KazeiUriage7x2.TabIndex = 746
        Me.lblFhyo5KazeiUriage7x2.Text = "卸売業"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage11x3
        '
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage11x3.Appearance = Appearance97
        Me.lblFhyo5KazeiUriage11x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage11x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage11x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage11x3.Location = New System.Drawing.Point(206, 430)
        Me.lblFhyo5KazeiUriage11x3.Name = "lblFhyo5KazeiUriage11x3"
        Me.lblFhyo5KazeiUriage11x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage11x3.TabIndex = 745
        Me.lblFhyo5KazeiUriage11x3.Text = ")"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage10x3
        '
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage10x3.Appearance = Appearance98
        Me.lblFhyo5KazeiUriage10x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5KazeiUriage10x3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFhyo5KazeiUriage10x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5KazeiUriage10x3.Location = New System.Drawing.Point(206, 391)
        Me.lblFhyo5KazeiUriage10x3.Name = "lblFhyo5KazeiUriage10x3"
        Me.lblFhyo5KazeiUriage10x3.Size = New System.Drawing.Size(8, 38)
        Me.lblFhyo5KazeiUriage10x3.TabIndex = 744
        Me.lblFhyo5KazeiUriage10x3.Text = ")"

        '____________________________________________________________________
        'lblFhyo5KazeiUriage9x3
        '
        Appearance99.TextVAlignAsString = "Middle"
        Me.lblFhyo5KazeiUriage9x3.Appearance = Appearance99

    End Sub

#End Region

End Class
