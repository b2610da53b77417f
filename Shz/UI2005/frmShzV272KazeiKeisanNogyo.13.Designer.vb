Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Common.Data.CommonEnums
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Const
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Infragistics.Win.UltraWinEditors


Partial Public Class frmShzV272KazeiKeisanNogyo
    Inherits frmShz8PerTreePageBase


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.JalnorexLine43.Location = New System.Drawing.Point(184, 741)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine43.TabIndex = 992
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = CType((JalnorexLine.LineTypes.ボトム罫線 Or JalnorexLine.LineTypes.左罫線), JalnorexLine.LineTypes)
        Me.JalnorexLine42.Location = New System.Drawing.Point(184, 765)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine42.TabIndex = 991
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine41.LineType = CType((JalnorexLine.LineTypes.ボトム罫線 Or JalnorexLine.LineTypes.左罫線), JalnorexLine.LineTypes)
        Me.JalnorexLine41.Location = New System.Drawing.Point(184, 549)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(34, 25)
        Me.JalnorexLine41.TabIndex = 990
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine54.LineType = CType((JalnorexLine.LineTypes.ボトム罫線 Or JalnorexLine.LineTypes.左罫線), JalnorexLine.LineTypes)
        Me.JalnorexLine54.Location = New System.Drawing.Point(184, 861)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(34, 40)
        Me.JalnorexLine54.TabIndex = 1013
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine88.LineType = CType((JalnorexLine.LineTypes.ボトム罫線 Or JalnorexLine.LineTypes.左罫線), JalnorexLine.LineTypes)
        Me.JalnorexLine88.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(705, 953)
        Me.JalnorexLine88.TabIndex = 1255
        Me.JalnorexLine88.TabStop = False
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(840, 75)
        Me.uclFixGuide.TabIndex = 117
        Me.uclFixGuide.TabStop = False
        '
        'frmShzV272KazeiKeisanNogyo
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.lblNogyoSyotoku)
        Me.Controls.Add(Me.lblKazeiTorihikiN)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmShzV272KazeiKeisanNogyo"
        Me.Size = New System.Drawing.Size(840, 595)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblKazeiTorihikiN, 0)
        Me.Controls.SetChildIndex(Me.lblNogyoSyotoku, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlHeader.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.txtNogyoKazei36A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTaxBusinessField2C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiName29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazeiMiseiC,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei35A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei34A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei33A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei32A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei31A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei30A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei29A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei28A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei27A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei26B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei26A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei25A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei24A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei23B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei23A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei22A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei21A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei20B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei20A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei19B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei19A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei18A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei17A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei16A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei15A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei14A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei13A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei12A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei11A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei10A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei9A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei8A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei7A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei6A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei5A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei4A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei3C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTaxBusiness2B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTaxBusiness2A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTaxHousehold2C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.AgriTaxHousehold2A,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1C,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1B,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtNogyoKazei1A,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(False)

    End Sub

End Class
