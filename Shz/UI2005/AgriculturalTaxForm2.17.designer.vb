Imports System.ComponentModel
Imports Common.UI
Imports Framework.Data
Imports Framework.Library
Imports Framework.UI
Imports Framework.UI.Utilities
Imports Infragistics.Win.UltraWinTree

Partial Public Class frmShzVR060KazeiNogyo
    Inherits frmShz8PerTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()

        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.Size = New System.Drawing.Size(2, 41)
        Me.JalnorexLine17.TabIndex = 2010
        Me.JalnorexLine17.TabStop = False
        '
        'txtNogyoKazei31G
        '
        Me.txtNogyoKazei31G.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31G.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNogyoKazei31G.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToDefaultValue
        Me.txtNogyoKazei31G.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNogyoKazei31G.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31G.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31G.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNogyoKazei31G.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###,##0", "", "", "-", "", "0", "0")
        Me.txtNogyoKazei31G.Location = New System.Drawing.Point(1035, 1042)
        Me.txtNogyoKazei31G.MaxValue = New Decimal(New Integer() {276447231, 23283, 0, 0})
        Me.txtNogyoKazei31G.MinValue = New Decimal(New Integer() {276447231, 23283, 0, -2147483648})
        Me.txtNogyoKazei31G.Name = "txtNogyoKazei31G"
        Me.txtNogyoKazei31G.ReadOnly = True
        Me.txtNogyoKazei31G.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNogyoKazei31G.Size = New System.Drawing.Size(138, 24)
        Me.txtNogyoKazei31G.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOutside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNogyoKazei31G.TabIndex = 152
        Me.txtNogyoKazei31G.TabStop = False
        Me.txtNogyoKazei31G.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNogyoKazei31G.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNogyoKazei31G.Value = Nothing
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.LineWidth = 2
        Me.JalnorexLine16.Location = New System.Drawing.Point(460, 1034)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(716, 2)
        Me.JalnorexLine16.TabIndex = 2008
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(460, 1072)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(716, 2)
        Me.JalnorexLine4.TabIndex = 2007
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(1033, 1075)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(142, 205)
        Me.JalnorexLine3.TabIndex = 2006
        Me.JalnorexLine3.TabStop = False
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.pnlInput1)
        Me.pnlMain.Controls.Add(Me.pnlInput2)
        Me.pnlMain.Location = New System.Drawing.Point(4, 64)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(842, 442)
        Me.pnlMain.TabIndex = 0
        '
        'frmShzVR060KazeiNogyo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblTitle2)
        Me.Controls.Add(Me.lblTitle1)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblNogyoShotoku)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmShzVR060KazeiNogyo"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblNogyoShotoku, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.lblTitle2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        CType(Me.txtNogyoKazei8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei9E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei13C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei18C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei22C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei24C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazeiName27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei27A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei27B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei27C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei27D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei27E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazeiName28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei28A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei28B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei28C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei28D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei28E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazeiName29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei29A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei29B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei29C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei29D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei29E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei30A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei30B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei30C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei30D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei30E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei31C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei35A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei36A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei17B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei31A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei31B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei31D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei31E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei32A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei33A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei34A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei8F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei9F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei10F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei11F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei12F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei13F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei14F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei16F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei17F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei22F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei21F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei24F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei25F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei27F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei28F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei29F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei30F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei15F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei18F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei31F, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtNogyoKazei1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei4F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazeiMiseiF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2JigyoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2KajiF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei1F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazeiMiseiD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazeiMiseiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2JigyoD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2JigyoC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2JigyoB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2JigyoA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2KajiD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2KajiC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei2KajiA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtNogyoKazei9G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei18G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei17G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei16G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei15G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei14G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei13G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei12G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei11G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei10G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei8G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei22G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei21G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei25G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei24G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei27G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei28G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei29G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei30G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKazei31G, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
