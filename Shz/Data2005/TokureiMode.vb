''' <summary>
''' 特例の対象期間チェック（ShzUICommon.CheckTokureiTaishoKikan）で、どの特例の期間かを表す。
''' 値は他の呼び出し元が渡す番号（1：計算表５(１)、2：計算表５(２)、3：計算表５(３)）と同じ。
''' </summary>
Public Enum TokureiMode
    ''' <summary>計算表５(２)（小売等軽減仕入割合の特例）</summary>
    Tokurei2014_2_2 = 2
End Enum
