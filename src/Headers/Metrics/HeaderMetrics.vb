Namespace Headers.Metrics
Public Class HeaderMetrics
    '■■■■■■■■■■■■■■■■■■
    '■■■■■■  写し元  ■■■■■■
    '■■■■■■■■■■■■■■■■■■

    Const 自機y As Integer = 14
    Const 自機h As Integer = 17
    Const 自機品名h As Integer = 39
    ''' <summary>
    ''' 自機B2y is a separate literal 30 higher, so moving 自機A2y means updating it too to keep the
    ''' gap.
    ''' </summary>
    Const 自機A2y As Integer = 267
    ''' <summary>
    ''' 30 past 自機A2y: 297 − 267.
    ''' </summary>
    Const 自機B2y As Integer = 297
End Class
End Namespace
