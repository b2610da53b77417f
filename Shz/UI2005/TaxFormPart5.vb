' Declares the state and controls of a form page that derives from frmShz8PerTreePageBase. The
' state is a ShzOverWriteControler built with the form itself, arrays of numeric input editors and
' result editors, two sets of controls whose editability depends on a business category flag, a
' set of controls that input checks examine, and a flag recording whether error checking has run.
' The remaining members are designer-generated control fields for drawing lines, text editors,
' labels and result numeric editors. Every array field starts as Nothing, so code that loops over
' one must assign it first.
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data

<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.1.0")>
Partial Public Class frmShz8PerFuhyo5
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region "項目宣言"


#Region "様式4所要額計算に必要な項目"

    ''' <summary>申請書登録用画面上管理クラス</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    '''<summary>数値項目のリスト</summary>
    Private m_numericEditors As JalnorexNumericEditor()
    '=====2023/10/12 対応 START=====
    ''' <summary>集計結果項目のリスト</summary>
    Private m_resultNumericEditors As JalnorexResultNumericEditor()
    '=====2023/10/12 対応 END=====
    ''' <summary>2023/10/12対応_左右間の計算ロジックがなくなった対応</summary>
    Private m_specialCaseResultNumericEditors As JalnorexResultNumericEditor()

#Region "様式4の編集可否制御のため"

    ''' <summary>事業区分で制御する項目</summary>
    Private m_disabledControlsByJigyoBunruiKubunFalse As Control()
    ''' <summary>
    ''' Counterpart of the False array above, named for the True value of the same category flag.
    ''' m_currentDisabledControls has the same Control() type, so it can refer to either set. Like
    ''' the other arrays here, this one is Nothing until it is assigned.
    ''' </summary>
    Private m_disabledControlsByJigyoBunruiKubunTrue As Control()
    ''' <summary>現在制御されている対象</summary>
    Private m_currentDisabledControls As Control()

#End Region

    '2023/05/16 打ち込み可否制御の追加 START =========================================
#Region "様式4打ち込み可否制御のチェックを行う項目"

    ''' <summary>打ち込み可否制御のチェックを行う項目</summary>
    Private m_checkTargetControls As Control()

#End Region
    '2023/05/16 打ち込み可否制御の追加 END  =========================================

    ''' <summary> 
    ''' エラーチェックを行ったかどうか
    ''' </summary>
    Private m_IsErrorChecked As Boolean
#End Region
#End Region

#Region "Windows Form デザイナで生成されたコード "

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these fields reachable from anywhere in the assembly. WithEvents lets any part
    ''' of this partial class attach handlers with a Handles clause, and when the field is
    ''' reassigned VB moves those handlers from the old control to the new one. The JalnorexLine
    ''' fields are not declared in numeric order, so a field's number is no guide to its place in
    ''' the declarations.
    ''' </summary>
    Friend WithEvents JalnorexLine31 As JalnorexLine
    Friend WithEvents JalnorexLine30 As JalnorexLine
    Friend WithEvents JalnorexLine29 As JalnorexLine
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine22 As JalnorexLine
    Friend WithEvents JalnorexLine20 As JalnorexLine
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine16 As JalnorexLine
    Friend WithEvents JalnorexLine15 As JalnorexLine
    Friend WithEvents JalnorexLine14 As JalnorexLine
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine11 As JalnorexLine
    Friend WithEvents JalnorexLine10 As JalnorexLine
    Friend WithEvents JalnorexLine8 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents JalnorexLine5 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine6 As JalnorexLine
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents JalnorexLine38 As JalnorexLine
    Friend WithEvents JalnorexLine39 As JalnorexLine
    Friend WithEvents JalnorexLine40 As JalnorexLine
    Friend WithEvents JalnorexLine41 As JalnorexLine
    Friend WithEvents JalnorexLine42 As JalnorexLine
    Friend WithEvents JalnorexLine43 As JalnorexLine
    Friend WithEvents JalnorexLine45 As JalnorexLine
    Friend WithEvents JalnorexLine46 As JalnorexLine
    Friend WithEvents JalnorexLine47 As JalnorexLine
    Friend WithEvents JalnorexLine48 As JalnorexLine
    Friend WithEvents JalnorexLine49 As JalnorexLine
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents JalnorexLine19 As JalnorexLine
    Friend WithEvents JalnorexLine24 As JalnorexLine
    Friend WithEvents JalnorexLine28 As JalnorexLine
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents JalnorexLine26 As JalnorexLine
    Friend WithEvents JalnorexLine32 As JalnorexLine
    Friend WithEvents JalnorexLine33 As JalnorexLine
    Friend WithEvents JalnorexLine9 As JalnorexLine
    Friend WithEvents JalnorexLine34 As JalnorexLine
    Friend WithEvents JalnorexLine3 As JalnorexLine
    Friend WithEvents JalnorexLine35 As JalnorexLine
    Friend WithEvents JalnorexLine36 As JalnorexLine
    Friend WithEvents JalnorexLine37 As JalnorexLine
    ''' <summary>
    ''' These two are the only JalnorexTextEditor fields in the form. The first shares the
    ''' Sanshutsu19 stem with the result editor txtFhyo5Sanshutsu19 declared below, so a change to
    ''' one of them should be checked against the other.
    ''' </summary>
    Friend WithEvents txtFhyo5Sanshutsu19MinashiKbn As JalnorexTextEditor
    Friend WithEvents txtShiireritsu1 As JalnorexTextEditor
    ''' <summary>
    ''' Labels come in groups that share a stem and differ by a numeric suffix: lblJigyoshaCase1 to
    ''' 17, lblTokureiKeisanTekiyo1 to 11, and scattered lblKomokuBango and lblKeisanshiki numbers.
    ''' Code that works on a group has to name each field separately, because no collection built
    ''' from them is declared here.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomoku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango18 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase17 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase16 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase15 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoshaCase1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTokureiKeisanTekiyo1 As Framework.UI.JalnorexLabel
    Friend WithEvents lbl2Shurui75Over1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriagedakaShohizeiKeisan As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These result numeric editors have the same JalnorexResultNumericEditor type that
    ''' m_resultNumericEditors and m_specialCaseResultNumericEditors hold. Any of them can be placed
    ''' in those arrays without a cast.
    ''' </summary>
    Friend WithEvents txtFhyo5UriageRate11 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5UriageRate10 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5UriageRate8 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5UriageRate7 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5Sanshutsu19 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblUriagedakaShohizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango30 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango28 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango27 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeisanshiki10 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the last designer field. The components container declared at the start of this
    ''' region is where the designer registers components that must be disposed together with the
    ''' form.
    ''' </summary>
    Friend WithEvents lblKeisanshiki9 As Framework.UI.JalnorexLabel

#End Region

End Class
