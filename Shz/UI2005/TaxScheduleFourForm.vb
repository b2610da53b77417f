Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.ServiceGateway.Data2005.ServiceGateway2005
Imports Me2005 = Jalnorex.Ixvorio.Shz.Data2005.User

<ClassVersion("10.1.1")> Partial Public Class frmShz8PerFuhyo4
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is Friend WithEvents. Assigning another instance to one of these fields
    ''' moves its Handles-clause handlers to the new control. The order of these declarations has no
    ''' effect on layout, tab order or z-order.
    ''' </summary>
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    ''' <summary>
    ''' Labels such as this one are in neither m_numericEditors nor m_resultNumericEditors, so
    ''' ShowData and SetData never read or write them, and no column of the data row feeds their
    ''' text.
    ''' </summary>
    Friend WithEvents lblKeikaSochiKazeiKikan3 As JalnorexLabel
    Friend WithEvents lblKeikaSochiKazeiKikan2 As JalnorexLabel
    Friend WithEvents lblKeikaSochiKazeiKikan1 As JalnorexLabel
    Friend WithEvents lblYen3 As JalnorexLabel
    Friend WithEvents lblYen1 As JalnorexLabel
    ''' <summary>
    ''' ShowData and SetData derive column names only from the editors held in the two arrays, so
    ''' renaming a line or label field here changes no column lookup, while renaming a
    ''' txtFhyo4Kingaku editor does.
    ''' </summary>
    Friend WithEvents JalnorexLine41 As JalnorexLine
    Friend WithEvents JalnorexLine40 As JalnorexLine
    Friend WithEvents JalnorexLine39 As JalnorexLine
    Friend WithEvents JalnorexLine38 As JalnorexLine
    Friend WithEvents JalnorexLine37 As JalnorexLine
    Friend WithEvents JalnorexLine36 As JalnorexLine
    Friend WithEvents JalnorexLine35 As JalnorexLine
    Friend WithEvents JalnorexLine34 As JalnorexLine
    Friend WithEvents JalnorexLine33 As JalnorexLine
    Friend WithEvents JalnorexLine32 As JalnorexLine
    Friend WithEvents JalnorexLine31 As JalnorexLine
    Friend WithEvents JalnorexLine30 As JalnorexLine
    Friend WithEvents JalnorexLine29 As JalnorexLine
    Friend WithEvents lblJotoWarigaku As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine28 As JalnorexLine
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine26 As JalnorexLine
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents lblChihoShohizei3 As JalnorexTransparentLabel
    Friend WithEvents lblChihoShohizei2 As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents lblChihoShohizei1 As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine21 As JalnorexLine
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents JalnorexLine19 As JalnorexLine
    Friend WithEvents lblKojoZeigaku As JalnorexTransparentLabel
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents lblYen4 As JalnorexLabel
    Friend WithEvents lblYen2 As JalnorexLabel
    Friend WithEvents lblTitle2 As JalnorexLabel
    Friend WithEvents lblTitle1 As JalnorexLabel
    ''' <summary>
    ''' In DefineForm, rows 10, 13 and 16 add only their D cell and rows 14 and 15 add B to D. Rows
    ''' 11 and 12 split into result boxes for B and C plus a plain box for D.
    ''' </summary>
    Friend WithEvents lblKomokuBango16 As JalnorexLabel
    Friend WithEvents lblKomokuBango15 As JalnorexLabel
    Friend WithEvents lblKomokuBango14 As JalnorexLabel
    Friend WithEvents lblKomokuBango13 As JalnorexLabel
    Friend WithEvents lblKomokuBango12 As JalnorexLabel
    Friend WithEvents lblKomokuBango11 As JalnorexLabel
    Friend WithEvents lblKomokuBango10 As JalnorexLabel
    Friend WithEvents lblKomokuBango9 As JalnorexLabel
    Friend WithEvents lblKomokuBango8 As JalnorexLabel
    Friend WithEvents lblKomokuBango7 As JalnorexLabel
    Friend WithEvents lblKomokuBango6 As JalnorexLabel
    Friend WithEvents lblKomokuBango5 As JalnorexLabel
    Friend WithEvents lblKomokuBango4 As JalnorexLabel
    Friend WithEvents lblKomokuBango3 As JalnorexLabel
    Friend WithEvents lblKomokuBango2 As JalnorexLabel
    Friend WithEvents lblKomokuBango1 As JalnorexLabel
    Friend WithEvents JalnorexLine42 As JalnorexLine
    Friend WithEvents JalnorexLine43 As JalnorexLine
    Friend WithEvents JalnorexLine45 As JalnorexLine
    Friend WithEvents JalnorexLine44 As JalnorexLine
    Friend WithEvents JalnorexLine46 As JalnorexLine
    ''' <summary>
    ''' Every row from 1 to 16 puts its D cell in m_numericEditors and none in
    ''' m_resultNumericEditors, so no D amount is registered with m_overWriteControler or gets a Kbn
    ''' flag column written by SetData.
    ''' </summary>
    Friend WithEvents lblTotalD2 As JalnorexLabel
    Friend WithEvents lblTotalD1 As JalnorexLabel
    ''' <summary>
    ''' Only rows 4 and 5 place an A cell among the result boxes, and rows 11 and 12 place only B
    ''' and C there, so SetData writes Kbn flags for exactly ten columns, e.g. Fhyo4Kingaku4AKbn and
    ''' Fhyo4Kingaku11BKbn.
    ''' </summary>
    Friend WithEvents lblZeiritsuC2 As JalnorexLabel
    Friend WithEvents lblZeiritsuC1 As JalnorexLabel
    Friend WithEvents lblZeiritsuB2 As JalnorexLabel
    Friend WithEvents lblZeiritsuB1 As JalnorexLabel
    Friend WithEvents lblZeiritsuA2 As JalnorexLabel
    Friend WithEvents lblZeiritsuA1 As JalnorexLabel
    Friend WithEvents lblKbn As JalnorexLabel
    Friend WithEvents JalnorexLine47 As JalnorexLine
    Friend WithEvents JalnorexLine48 As JalnorexLine
    Friend WithEvents JalnorexLine49 As JalnorexLine
    Friend WithEvents JalnorexLine50 As JalnorexLine
    Friend WithEvents JalnorexLine51 As JalnorexLine
    ''' <summary>
    ''' PageAfterSelect sets this panel's AutoScrollPosition to (0, 0). pnlTableHeader below is not
    ''' part of that call, so only the body's scroll is reset when the page is selected.
    ''' </summary>
    Friend WithEvents pnlTableBody As JalnorexPanel
    Friend WithEvents pnlTableHeader As JalnorexPanel
    ''' <summary>
    ''' Row 3's A to C cells are plain numeric editors, unlike rows 4 and 5 below it.
    ''' </summary>
    Friend WithEvents txtFhyo4Kingaku3C As JalnorexNumericEditor
    ''' <summary>
    ''' ShowData fills this box from column Fhyo4Kingaku3B of row 0, and SetData copies its DBValue
    ''' back only while ReadOnly is False. If the box is made read-only, the column keeps the value
    ''' it already held, and no Fhyo4Kingaku3BKbn flag is written for it.
    ''' </summary>
    Friend WithEvents txtFhyo4Kingaku3B As JalnorexNumericEditor

#End Region

    '-------------------------------------------------------------------------------
    'メンバー変数定義
    '-------------------------------------------------------------------------------
    ''' <summary>上書きコントローラ</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>金額入力エディタ(配列)</summary>
    Private m_numericEditors() As JalnorexNumericEditor

    ''' <summary>表題金額エディタ(配列)</summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

End Class
