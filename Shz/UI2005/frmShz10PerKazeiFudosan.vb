Option Strict Off
#Region "Imports"
Imports Jalnorex.Ixvorio.Framework.UI
#End Region

#Region "Constants"
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerKazeiFudosan
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each txtFudosanKazei editor is named with a row number followed by a column letter A to F,
    ''' the same letters used by the lblAx to lblFx heading labels and lblYen1 to lblYen6. Friend
    ''' lets any code in the same assembly reach these controls. Because the fields are WithEvents,
    ''' any method whose Handles clause names one of them is attached when the field is assigned and
    ''' detached when it is reassigned, so swapping in a new editor moves its handlers with it.
    ''' </summary>
    Friend WithEvents txtFudosanKazei4B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei4A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Among the row 2 editors declared here, only columns A, D, E and F appear, while rows 1 and 3
    ''' have an editor in every column from A to F.
    ''' </summary>
    Friend WithEvents txtFudosanKazei2E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei2D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Row 1 runs from txtFudosanKazei1A to 1F, but 1F is declared much further down with the other
    ''' column F editors. The declarations are grouped neither by row nor by column, so use the
    ''' name, not the place in this list, to find an editor's cell.
    ''' </summary>
    Friend WithEvents txtFudosanKazei1A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei2A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Only rows 1 to 5 have a row-number label with the No suffix among these fields.
    ''' lblFudosanKazei1No is declared further down, next to lblShunyuKingaku, rather than with the
    ''' other four.
    ''' </summary>
    Friend WithEvents lblFudosanKazei5No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei4No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei3No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei2No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Item-name labels carry a row number and no column letter. The rows covered here are 1, 4, 5
    ''' to 11, 13 and 14, plus row 2 through its split labels. No label is numbered 3 or 12, which
    ''' are the two rows given item-name text editors in the member variables.
    ''' </summary>
    Friend WithEvents lblFudosanKazei4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 2's item name is split across two labels, lblFudosanKazei2x1 and lblFudosanKazei2x2,
    ''' rather than held in one lblFudosanKazei2.
    ''' </summary>
    Friend WithEvents lblFudosanKazei2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanKazei2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The JalnorexLine numbers are neither in order nor contiguous (1 to 9, 12, 16, 38 to 44, 98
    ''' and 100), so a line's number gives no clue to where it is drawn. Check each line's bounds
    ''' before moving or deleting one.
    ''' </summary>
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' There are six yen labels, lblYen1 to lblYen6, one for each amount column A to F.
    ''' </summary>
    Friend WithEvents lblYen5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblYen1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblShunyuKingaku is the only field declared as JalnorexTransparentLabel, and every other
    ''' caption here is a JalnorexLabel. Code that picks out labels by type has to allow for this
    ''' one.
    ''' </summary>
    Friend WithEvents lblShunyuKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFudosanKazei1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Among the editors declared here, rows 5, 7 and 10 to 14 have an editor only in column F.
    ''' Rows 6, 8 and 9 have no editor at all in this list.
    ''' </summary>
    Friend WithEvents txtFudosanKazei14F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei13F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei12F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei11F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei10F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei7F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei5F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine39 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Row 4 has editors in columns A, B and F only, and has no C, D or E editor among these
    ''' fields.
    ''' </summary>
    Friend WithEvents txtFudosanKazei4F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' These four editors complete column F for rows 1 to 4. Together with 5F, 7F and 10F to 14F
    ''' above, they make up every column F editor declared here.
    ''' </summary>
    Friend WithEvents txtFudosanKazei2F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei3F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei1F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl1001 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lbl0930 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Column heading text is split over several labels named for the column letter they sit
    ''' above. Column A has two pieces, column B has four, and columns C to F have three each.
    ''' </summary>
    Friend WithEvents lblAx2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The heading labels are declared in no column order, and each heading's text is spread over
    ''' all the labels with its letter. Changing a column heading therefore means checking every
    ''' lbl?x label with that letter, not just the first.
    ''' </summary>
    Friend WithEvents lblAx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCx2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCx3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBx2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFx2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFx3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblEx2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDx2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBx3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblEx3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblEx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDx3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblCx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBx4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKamoku has neither a column letter nor a row number, unlike the heading and row labels
    ''' around it, so no naming pattern ties it to a cell.
    ''' </summary>
    Friend WithEvents lblKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine44 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine100 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' lblTitle1 and lblTitle2 are told apart only by their trailing digits, since
    ''' lblFudosanShotoku is declared between them. lblFudosanShotoku shares the Fudosan stem with
    ''' the row labels but is not part of the lblFudosanKazei row numbering.
    ''' </summary>
    Friend WithEvents lblTitle2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanShotoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

#Region "Member Variables"
    ''' <summary>
    ''' Class-level Dim is Private. This array is Nothing until something assigns it, so any
    ''' code that walks it must run after the assignment. Its element type matches the 72
    ''' numeric editors declared above: 30 in rows 1 to 5, 2 each in rows 6, 8 and 9, 5 in row
    ''' 7, 30 in rows 10 to 14 and 1 in row 15.
    ''' </summary>
    Dim m_numericEditors As JalnorexNumericEditor()

    ''' <summary>
    ''' This array is also Nothing until assigned. Its element type matches the two item-name
    ''' text editors, for rows 3 and 12.
    ''' </summary>
    Dim m_textEditors As JalnorexTextEditor()
#End Region

End Class
