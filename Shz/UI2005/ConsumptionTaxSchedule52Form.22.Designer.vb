Partial Class frmShz6ShuFuhyo52
    Inherits frmShz8PerTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'Appearance27
        '
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'Appearance28
        '
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 312)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'lblFhyo5_2Kingaku2x2
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku2x2.Appearance = Appearance27
        Me.lblFhyo5_2Kingaku2x2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku2x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku2x2.JustifyFull = True
        Me.lblFhyo5_2Kingaku2x2.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku2x2.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku2x2.Location = New System.Drawing.Point(0, 190)
        Me.lblFhyo5_2Kingaku2x2.Name = "lblFhyo5_2Kingaku2x2"
        Me.lblFhyo5_2Kingaku2x2.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku2x2.TabIndex = 17
        Me.lblFhyo5_2Kingaku2x2.Text = "係る消費税額"
        '
        'lblFhyo5_2Kingaku4x3
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblFhyo5_2Kingaku4x3.Appearance = Appearance28
        Me.lblFhyo5_2Kingaku4x3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFhyo5_2Kingaku4x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFhyo5_2Kingaku4x3.JustifyFull = True
        Me.lblFhyo5_2Kingaku4x3.JustifyPaddingLeft = 1
        Me.lblFhyo5_2Kingaku4x3.JustifyPaddingRight = 1
        Me.lblFhyo5_2Kingaku4x3.Location = New System.Drawing.Point(2, 290)
        Me.lblFhyo5_2Kingaku4x3.Name = "lblFhyo5_2Kingaku4x3"
        Me.lblFhyo5_2Kingaku4x3.Size = New System.Drawing.Size(155, 20)
        Me.lblFhyo5_2Kingaku4x3.TabIndex = 32
        Me.lblFhyo5_2Kingaku4x3.Text = "（①＋②－③）"
        '
        'lblInput1Title
        '
        Me.lblInput1Title.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblInput1Title.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInput1Title.Location = New System.Drawing.Point(2, 2)
        Me.lblInput1Title.Name = "lblInput1Title"
        Me.lblInput1Title.Size = New System.Drawing.Size(696, 16)
        Me.lblInput1Title.TabIndex = 0
        Me.lblInput1Title.Text = "Ⅰ 控除対象仕入税額の計算の基礎となる消費税額"
        '
        'frmShz6ShuFuhyo52
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShz6ShuFuhyo52"
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlInput3Sub3x2x3.ResumeLayout(False)
        CType(Me.txtFhyo5_2Keisanshiki37D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku37C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku37B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku37A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku37D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub3x2x2.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku36D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku36C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku36B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku36A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku35D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku35C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku35B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku35A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku33D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku33C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku33B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku33A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku30A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku26A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku34C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku34B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku34A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku34D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku32C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku32B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku32A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku32D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku31C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku31B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku31A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku31D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku29C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku29B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku29A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku29D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku28D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku27D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku25D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku24D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku23D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku22D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub3x2x1.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku21C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku21B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku21A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku21D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub3x1.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku20C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku20B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku20A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku20D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub2.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku19D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku19C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku19B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku19A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku18C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku18B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku18A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku17C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku17B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku17A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku18D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku17D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku16D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku15D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku14D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku13C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput3Sub1.ResumeLayout(False)
        CType(Me.txtFhyo5_2Kingaku12DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku12A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7DWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku11D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku10D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku9D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku8D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku7D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku6D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput2.ResumeLayout(False)
        CType(Me.txtFhyo5_2Shiireritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku5D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInput1.ResumeLayout(False)
        CType(Me.txtFhyo4Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo4Kingaku1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku4D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku3D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku2D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFhyo5_2Kingaku1D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
