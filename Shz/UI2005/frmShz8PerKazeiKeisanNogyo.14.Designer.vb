Partial Class frmShz8PerKazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 1
        Me.uclFixGuide.TabStop = false
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)

        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblNogyoShotoku)
        Me.Controls.Add(Me.pnlNogyoKazeiZeiTekiyoKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz8PerKazeiKeisanNogyo"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlNogyoKazeiZeiTekiyoKbn, 0)
        Me.Controls.SetChildIndex(Me.lblNogyoShotoku, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.pnlNogyoKazeiZeiTekiyoKbn.ResumeLayout(false)
        Me.pnlNogyoKazeiZeiTekiyoKbn.PerformLayout
        Me.pnlMain.ResumeLayout(false)
        CType(Me.txtNogyoKazei34A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei33A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei32A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei6A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoB,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2JigyoA,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2KajiE,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2KajiD,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2KajiC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei36A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei35A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei26B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei26A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei23B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei23A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei20B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei20A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei19B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei19A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei7A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei5A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1E,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1D,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei2KajiA,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)

    End Sub

End Class
