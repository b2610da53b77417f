Namespace Global.Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面を開くときに渡すデータの基底（FormBase.DataHolder）。
    ''' </summary>
    <Serializable()> _
    Public MustInherit Class DataHolder
    End Class

    ''' <summary>
    ''' 汎用データも画面に渡すデータ（DataHolder）の一つ。
    ''' </summary>
    Partial Public Class GeneralDataHolder
        Inherits DataHolder
    End Class

End Namespace
