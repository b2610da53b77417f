Partial Class frmShz10PerKazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoKazei1B
        '
        Me.txtJigyoKazei1B.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei1B.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1B.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1B.TabIndex = 1
        Me.txtJigyoKazei1B.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1B.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1B.Value = Nothing
        '
        'txtJigyoKazei1A
        '
        Me.txtJigyoKazei1A.CalculateValue = 0D
        Me.txtJigyoKazei1A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtJigyoKazei1A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei1A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei1A.Location = New System.Drawing.Point(176, 107)
        Me.txtJigyoKazei1A.MaxValue = 99999999999999D
        Me.txtJigyoKazei1A.MinValue = -99999999999999D
        Me.txtJigyoKazei1A.Name = "txtJigyoKazei1A"
        Me.txtJigyoKazei1A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei1A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei1A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei1A.TabIndex = 0
        Me.txtJigyoKazei1A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei1A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei1A.Value = Nothing
        '
        'txtJigyoKazei2A
        '
        Me.txtJigyoKazei2A.CalculateValue = 0D
        Me.txtJigyoKazei2A.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtJigyoKazei2A.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei2A.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei2A.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazei2A.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoKazei2A.Location = New System.Drawing.Point(176, 141)
        Me.txtJigyoKazei2A.MaxValue = 99999999999999D
        Me.txtJigyoKazei2A.MinValue = -99999999999999D
        Me.txtJigyoKazei2A.Name = "txtJigyoKazei2A"
        Me.txtJigyoKazei2A.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazei2A.Size = New System.Drawing.Size(138, 24)
        Me.txtJigyoKazei2A.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazei2A.TabIndex = 6
        Me.txtJigyoKazei2A.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoKazei2A.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoKazei2A.Value = Nothing
        '
        'lblJigyoKazei6x2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei6x2.Appearance = Appearance1
        Me.lblJigyoKazei6x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei6x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei6x2.Location = New System.Drawing.Point(152, 297)
        Me.lblJigyoKazei6x2.Name = "lblJigyoKazei6x2"
        Me.lblJigyoKazei6x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei6x2.TabIndex = 943
        Me.lblJigyoKazei6x2.Text = "⑥"
        '
        'lblJigyoKazei5x2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei5x2.Appearance = Appearance2
        Me.lblJigyoKazei5x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei5x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei5x2.Location = New System.Drawing.Point(152, 256)
        Me.lblJigyoKazei5x2.Name = "lblJigyoKazei5x2"
        Me.lblJigyoKazei5x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei5x2.TabIndex = 942
        Me.lblJigyoKazei5x2.Text = "⑤"
        '
        'lblJigyoKazei4x2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei4x2.Appearance = Appearance3
        Me.lblJigyoKazei4x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei4x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei4x2.Location = New System.Drawing.Point(152, 215)
        Me.lblJigyoKazei4x2.Name = "lblJigyoKazei4x2"
        Me.lblJigyoKazei4x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei4x2.TabIndex = 941
        Me.lblJigyoKazei4x2.Text = "④"
        '
        'lblJigyoKazei3x2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei3x2.Appearance = Appearance4
        Me.lblJigyoKazei3x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei3x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei3x2.Location = New System.Drawing.Point(152, 174)
        Me.lblJigyoKazei3x2.Name = "lblJigyoKazei3x2"
        Me.lblJigyoKazei3x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei3x2.TabIndex = 940
        Me.lblJigyoKazei3x2.Text = "③"
        '
        'lblJigyoKazei2x2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei2x2.Appearance = Appearance5
        Me.lblJigyoKazei2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei2x2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei2x2.Location = New System.Drawing.Point(152, 133)
        Me.lblJigyoKazei2x2.Name = "lblJigyoKazei2x2"
        Me.lblJigyoKazei2x2.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei2x2.TabIndex = 939
        Me.lblJigyoKazei2x2.Text = "②"
        '
        'lblJigyoKazei6x1
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei6x1.Appearance = Appearance6
        Me.lblJigyoKazei6x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei6x1.JustifyFull = True
        Me.lblJigyoKazei6x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei6x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei6x1.Location = New System.Drawing.Point(28, 297)
        Me.lblJigyoKazei6x1.Name = "lblJigyoKazei6x1"
        Me.lblJigyoKazei6x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei6x1.TabIndex = 938
        Me.lblJigyoKazei6x1.Text = "差引原価"
        '
        'lblJigyoKazei5x1
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei5x1.Appearance = Appearance7
        Me.lblJigyoKazei5x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei5x1.JustifyFull = True
        Me.lblJigyoKazei5x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei5x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei5x1.Location = New System.Drawing.Point(28, 256)
        Me.lblJigyoKazei5x1.Name = "lblJigyoKazei5x1"
        Me.lblJigyoKazei5x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei5x1.TabIndex = 937
        Me.lblJigyoKazei5x1.Text = "期末商品棚卸高"
        '
        'lblJigyoKazei4x1
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei4x1.Appearance = Appearance8
        Me.lblJigyoKazei4x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei4x1.JustifyFull = True
        Me.lblJigyoKazei4x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei4x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei4x1.Location = New System.Drawing.Point(28, 215)
        Me.lblJigyoKazei4x1.Name = "lblJigyoKazei4x1"
        Me.lblJigyoKazei4x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei4x1.TabIndex = 936
        Me.lblJigyoKazei4x1.Text = "小計"
        '
        'lblJigyoKazei3x1
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei3x1.Appearance = Appearance9
        Me.lblJigyoKazei3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei3x1.JustifyFull = True
        Me.lblJigyoKazei3x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei3x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei3x1.Location = New System.Drawing.Point(28, 174)
        Me.lblJigyoKazei3x1.Name = "lblJigyoKazei3x1"
        Me.lblJigyoKazei3x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei3x1.TabIndex = 935
        Me.lblJigyoKazei3x1.Text = "仕入金額"
        '
        'lblJigyoKazei2x1
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei2x1.Appearance = Appearance10
        Me.lblJigyoKazei2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei2x1.JustifyFull = True
        Me.lblJigyoKazei2x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei2x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei2x1.Location = New System.Drawing.Point(28, 133)
        Me.lblJigyoKazei2x1.Name = "lblJigyoKazei2x1"
        Me.lblJigyoKazei2x1.Size = New System.Drawing.Size(123, 40)
        Me.lblJigyoKazei2x1.TabIndex = 900
        Me.lblJigyoKazei2x1.Text = "期首商品棚卸高"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.LineWidth = 2
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 337)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine18.TabIndex = 934
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(27, 296)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine17.TabIndex = 933
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(27, 255)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine4.TabIndex = 932
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(27, 214)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine3.TabIndex = 931
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(27, 173)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1006, 1)
        Me.JalnorexLine2.TabIndex = 930
        Me.JalnorexLine2.TabStop = False
        '
        'lblEx3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblEx3.Appearance = Appearance11
        Me.lblEx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx3.Location = New System.Drawing.Point(748, 73)
        Me.lblEx3.Name = "lblEx3"
        Me.lblEx3.Size = New System.Drawing.Size(137, 17)
        Me.lblEx3.TabIndex = 929
        Me.lblEx3.Text = "Ｅ"
        '
        'lblEx1
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblEx1.Appearance = Appearance12
        Me.lblEx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEx1.JustifyFull = True
        Me.lblEx1.JustifyPaddingLeft = 17
        Me.lblEx1.JustifyPaddingRight = 17
        Me.lblEx1.Location = New System.Drawing.Point(748, 32)
        Me.lblEx1.Name = "lblEx1"
        Me.lblEx1.Size = New System.Drawing.Size(140, 23)
        Me.lblEx1.TabIndex = 927
        Me.lblEx1.Text = "うち軽減税率"
        '
        'lblDx1
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblDx1.Appearance = Appearance13
        Me.lblDx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx1.JustifyFull = True
        Me.lblDx1.JustifyPaddingLeft = 17
        Me.lblDx1.JustifyPaddingRight = 17
        Me.lblDx1.Location = New System.Drawing.Point(605, 32)
        Me.lblDx1.Name = "lblDx1"
        Me.lblDx1.Size = New System.Drawing.Size(140, 23)
        Me.lblDx1.TabIndex = 925
        Me.lblDx1.Text = "うち旧税率"
        '
        'lblDx3
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblDx3.Appearance = Appearance14
        Me.lblDx3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDx3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDx3.Location = New System.Drawing.Point(605, 73)
        Me.lblDx3.Name = "lblDx3"
        Me.lblDx3.Size = New System.Drawing.Size(137, 17)
        Me.lblDx3.TabIndex = 924
        Me.lblDx3.Text = "Ｄ"
        '
        'lblCx1
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblCx1.Appearance = Appearance15
        Me.lblCx1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCx1.Location = New System.Drawing.Point(460, 33)
        Me.lblCx1.Name = "lblCx1"
        Me.lblCx1.Size = New System.Drawing.Size(142, 26)
        Me.lblCx1.TabIndex = 923
        Me.lblCx1.Text = "課税取引金額"
        '
        'lblBx4
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblBx4.Appearance = Appearance16
        Me.lblBx4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBx4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBx4.Location = New System.Drawing.Point(317, 74)
        Me.lblBx4.Name = "lblBx4"
        Me.lblBx4.Size = New System.Drawing.Size(141, 17)
        Me.lblBx4.TabIndex = 918
        Me.lblBx4.Text = "Ｂ"
        '
        'lblYen5
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance17
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(871, 94)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(16, 15)
        Me.lblYen5.TabIndex = 915
        Me.lblYen5.Text = "円"
        '
        'lblYen4
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = Appearance18
        Me.lblYen4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(728, 94)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(16, 15)
        Me.lblYen4.TabIndex = 914
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance19
        Me.lblYen3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(585, 94)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(16, 15)
        Me.lblYen3.TabIndex = 913
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance20
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(442, 94)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(16, 15)
        Me.lblYen2.TabIndex = 912
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 91)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen1
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance21
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(298, 94)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(16, 15)
        Me.lblYen1.TabIndex = 911
        Me.lblYen1.Text = "円"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 132)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1032, 1)
        Me.JalnorexLine16.TabIndex = 910
        Me.JalnorexLine16.TabStop = False
        '
        'lblJigyoKazei1x2
        '
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Top"
        Me.lblJigyoKazei1x2.Appearance = Appearance22
        Me.lblJigyoKazei1x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x2.JustifyFull = True
        Me.lblJigyoKazei1x2.JustifyPaddingLeft = 15
        Me.lblJigyoKazei1x2.JustifyPaddingRight = 15
        Me.lblJigyoKazei1x2.Location = New System.Drawing.Point(2, 113)
        Me.lblJigyoKazei1x2.Name = "lblJigyoKazei1x2"
        Me.lblJigyoKazei1x2.Size = New System.Drawing.Size(149, 20)
        Me.lblJigyoKazei1x2.TabIndex = 909
        Me.lblJigyoKazei1x2.Text = "（雑収入を含む）"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(745, 10)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 1480)
        Me.JalnorexLine15.TabIndex = 904
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(603, 10)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 1480)
        Me.JalnorexLine14.TabIndex = 903
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(459, 1)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 1490)
        Me.JalnorexLine13.TabIndex = 902
        Me.JalnorexLine13.TabStop = False
        '
        'txtJigyoKazeiName25
        '
        Me.txtJigyoKazeiName25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoKazeiName25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoKazeiName25.HighlightText = True
        Me.txtJigyoKazeiName25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoKazeiName25.Location = New System.Drawing.Point(30, 1086)
        Me.txtJigyoKazeiName25.MaxLength = 16
        Me.txtJigyoKazeiName25.Name = "txtJigyoKazeiName25"
        Me.txtJigyoKazeiName25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoKazeiName25.Size = New System.Drawing.Size(119, 24)
        Me.txtJigyoKazeiName25.TabIndex = 100
        Me.txtJigyoKazeiName25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoKazeiName25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(27, 132)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 206)
        Me.JalnorexLine12.TabIndex = 899
        Me.JalnorexLine12.TabStop = False
        '
        'lblUriageGenka
        '
        Me.lblUriageGenka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUriageGenka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblUriageGenka.IsVertical = True
        Me.lblUriageGenka.Location = New System.Drawing.Point(4, 135)
        Me.lblUriageGenka.Name = "lblUriageGenka"
        Me.lblUriageGenka.Size = New System.Drawing.Size(23, 199)
        Me.lblUriageGenka.TabIndex = 898
        Me.lblUriageGenka.TabStop = False
        Me.lblUriageGenka.Text = "売上原価"
        Me.lblUriageGenka.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(316, 2)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 1488)
        Me.JalnorexLine11.TabIndex = 76
        Me.JalnorexLine11.TabStop = False
        '
        'lblJigyoKazei1x3
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblJigyoKazei1x3.Appearance = Appearance23
        Me.lblJigyoKazei1x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoKazei1x3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x3.Location = New System.Drawing.Point(152, 93)
        Me.lblJigyoKazei1x3.Name = "lblJigyoKazei1x3"
        Me.lblJigyoKazei1x3.Size = New System.Drawing.Size(21, 40)
        Me.lblJigyoKazei1x3.TabIndex = 73
        Me.lblJigyoKazei1x3.Text = "①"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 1490)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1032, 2)
        Me.JalnorexLine8.TabIndex = 71
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.LineWidth = 2
        Me.JalnorexLine7.Location = New System.Drawing.Point(1032, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(2, 1492)
        Me.JalnorexLine7.TabIndex = 70
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 1492)
        Me.JalnorexLine6.TabIndex = 69
        Me.JalnorexLine6.TabStop = False
        '
        'lblJigyoKazei1x1
        '
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Bottom"
        Me.lblJigyoKazei1x1.Appearance = Appearance24
        Me.lblJigyoKazei1x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoKazei1x1.JustifyFull = True
        Me.lblJigyoKazei1x1.JustifyPaddingLeft = 2
        Me.lblJigyoKazei1x1.JustifyPaddingRight = 2
        Me.lblJigyoKazei1x1.Location = New System.Drawing.Point(2, 93)
        Me.lblJigyoKazei1x1.Name = "lblJigyoKazei1x1"
        Me.lblJigyoKazei1x1.Size = New System.Drawing.Size(149, 20)
        Me.lblJigyoKazei1x1.TabIndex = 67
        Me.lblJigyoKazei1x1.Text = "売上（収入）金額"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(151, 91)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1399)
        Me.JalnorexLine9.TabIndex = 72
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(173, 2)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 1488)
        Me.JalnorexLine10.TabIndex = 74
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine85.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.All
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(1033, 1491)
        Me.JalnorexLine85.TabIndex = 67
        Me.JalnorexLine85.TabStop = False
        '
        'lblJigyoShotoku
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblJigyoShotoku.Appearance = Appearance25
        Me.lblJigyoShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShotoku.Location = New System.Drawing.Point(4, 47)
        Me.lblJigyoShotoku.Name = "lblJigyoShotoku"
        Me.lblJigyoShotoku.Size = New System.Drawing.Size(129, 19)
        Me.lblJigyoShotoku.TabIndex = 70
        Me.lblJigyoShotoku.Text = "（事業所得用）"
    End Sub
End Class
