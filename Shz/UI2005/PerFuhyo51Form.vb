' Declares the designer-held controls and the private state of one partial form class: numeric
' editors for amounts, result editors, arrays of editors, arrays of controls tied to a true or
' false classification and a special-case flag. Option Strict On turns every implicit narrowing
' conversion and late-bound call in this file into a compile error.
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerFuhyo51
    Inherits frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで必要です。 "
    Private components As System.ComponentModel.IContainer ' 必要な場合はデザイナで使用されます。
#End Region
    ''' <summary>
    ''' WithEvents makes Visual Basic wrap each field in a property, so any handler declared with
    ''' Handles on it is attached to whatever control the field is later set to.
    ''' </summary>
    Friend WithEvents txtFhyo5_1Kingaku30X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku29X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku28X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku27X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku26X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku25X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku24X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku23X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku22X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku21X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_1Kingaku37X As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Unlike the fields above, these two have the result editor type, which matches the element
    ''' type of the result editor arrays.
    ''' </summary>
    Friend WithEvents txtFhyo4_1Kingaku1_1E As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo4_1Kingaku1_1D As Framework.UI.JalnorexResultNumericEditor

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>数値入力欄</summary>
    Private m_numericEditors() As Framework.UI.JalnorexNumericEditor
    Private m_numericEditorsFuhyo4_1() As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' ◇No.215 リストにテキストボックスを追加
    ''' 符号のない金額項目、パーセント値、入力項目の値を再計算する Textboxリスト
    ''' </summary>
    Private m_resultNumericEditors() As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The element type is JalnorexResultNumericEditor, so only that type and its subclasses can be
    ''' stored here. Like the other editor arrays, it is Nothing until created.
    ''' </summary>
    Private m_resultNumericEditorsFuhyo4_1() As Framework.UI.JalnorexResultNumericEditor

    ''' <summary>
    ''' ◇No.219 事業区分毎の制御追加
    ''' </summary>
    Private m_disabledControlsByJigyoBunruiKubunFalse() As Control
    ''' <summary>
    ''' Like the False array above it, this array is Nothing until created, so any loop over it
    ''' needs a Nothing check first.
    ''' </summary>
    Private m_disabledControlsByJigyoBunruiKubunTrue() As Control
    ''' <summary>現在使用不可の入力欄（事業区分による）</summary>
    Private m_currentDisabledControls() As Control


    ''' <summary>
    ''' No.156 課税取引金額計算書（仮）を廃止し、様式5（１）の明細入力画面に「特例5-ｎ」を追加する
    ''' 特例や経過措置を利用する場合。
    ''' </summary>
    Private m_KeigenTokurei5_1Kbn As Boolean

End Class
