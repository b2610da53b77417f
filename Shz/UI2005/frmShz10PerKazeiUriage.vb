Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.BaseGrid
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Common.Library
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Common.Data
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data.Shz

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerKazeiUriage
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Container for designer-created components. Controls whose lifetime is tied to the form
    ''' are added here, so anything created outside the designer is not disposed with it unless
    ''' it is added too.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' None of these lines or labels is a numeric, result or text editor, so Initialize collects
    ''' none of them, and ShowData and SetData leave them alone while reading and writing the first
    ''' table row.
    ''' </summary>
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblDx3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDx3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine106 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine158 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKazeiUriageKingaku5No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeaderShotokuName3x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku6No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku4No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Rows 4, 5 and 6 each have one plain amount editor next to their D, E and F cells. Declared
    ''' as JalnorexNumericEditor, it can only be held in m_numericEditors, which ShowData fills
    ''' after the result editors and without the overwrite controller.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku4 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Row 6 declares its F cell as a plain JalnorexNumericEditor. Rows 4 and 5 declare theirs
    ''' as JalnorexResultNumericEditor.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku6F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku5 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku6 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKazeiUriageKingaku4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeaderShotokuName3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeaderKingaku3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' PageAfterSelect sets this panel's AutoScrollPosition to (0, 0) before the base processing
    ''' runs, so renaming or replacing the panel also has to be carried into that method.
    ''' </summary>
    Friend WithEvents pnlBase As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' For rows 4 to 9, the D and E cells are plain JalnorexNumericEditor. The F cells are
    ''' mixed: rows 4, 5, 7 and 8 use JalnorexResultNumericEditor, while rows 6 and 9 use
    ''' JalnorexNumericEditor.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku6E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku6D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku4E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku4D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Rows 7 to 9 work like rows 4 to 6. Every D and E cell is bound through m_numericEditors, so
    ''' a value typed here reaches the data row only when SetData runs.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku9E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku9D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku7E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku7D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' 8F and 7F are result editors. In Initialize, GetSyudoResultEditors may pick some of them.
    ''' Those are removed from m_resultNumericEditors by Except and appended to m_numericEditors
    ''' through Cast, which throws InvalidCastException during ToArray unless the result editor type
    ''' derives from JalnorexNumericEditor.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku8F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiUriageKingaku7F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiUriageKingaku8E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku8D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' ShowData fills the result editors first and gives only them m_overWriteControler. SetData
    ''' writes them back in the same order without it, so 4F and 5F use the first table row in both
    ''' directions.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku5F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiUriageKingaku4F As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiUriageKingaku5E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku5D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
#End Region

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>計算結果欄</summary>
    Private m_resultNumericEditors() As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>数値入力欄</summary>
    Private m_numericEditors() As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>文字入力欄</summary>
    Private m_textEditors() As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

End Class
