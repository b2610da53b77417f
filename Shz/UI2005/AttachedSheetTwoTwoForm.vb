Option Strict On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Data2005
Imports Jalnorex.Ixvorio.UI.ServiceGateway2005.Framework

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmShz10PerFuhyo22
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFhyo2_2Kingaku23x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo2_2Kingaku1B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo2_2Kingaku7X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' This editor has no column suffix, unlike the amount editors, and is declared as a plain
    ''' JalnorexNumericEditor. Code that looks editors up by row and column suffix will not reach
    ''' it.
    ''' </summary>
    Friend WithEvents txtKazeiUriageRate As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine76 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo2_2Kingaku9B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' In row 9 only column C is a JalnorexResultNumericEditor. Columns A and B and the X editor
    ''' are plain JalnorexNumericEditor fields, so one row can mix both types across its rate
    ''' columns.
    ''' </summary>
    Friend WithEvents txtFhyo2_2Kingaku9C As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Row 1 follows the same split as row 9: C is a JalnorexResultNumericEditor, and A, B and X
    ''' are plain JalnorexNumericEditor fields.
    ''' </summary>
    Friend WithEvents txtFhyo2_2Kingaku1C As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

#Region "フィールド"

    ''' <summary>
    ''' 上書きコントローラー
    ''' </summary>
    Private m_shzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' 上書きフラグ
    ''' </summary>
    Private m_isUseOverWrite As Boolean

#End Region

End Class
