Namespace Global.Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面を開くときに渡す汎用データ（FormController.Open の引数、画面の DataHolder）。
    ''' </summary>
    <Serializable()> _
    Public Class GeneralDataHolder

        ''' <summary>
        ''' Created with the object and never reassigned, so GeneralData always returns this same
        ''' list; callers fill it and read it in place.
        ''' </summary>
        Private ReadOnly m_GeneralData As New ArrayList

        ''' <summary>渡すデータ（先頭から順に読む）</summary>
        Public ReadOnly Property GeneralData() As ArrayList
            Get
                Return m_GeneralData
            End Get
        End Property

    End Class

End Namespace
