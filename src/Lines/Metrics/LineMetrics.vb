Namespace Lines.Metrics
Public Class LineMetrics
    ''' <summary>
    ''' 自機a and 自機bc share 21 as separate literals, so changing one leaves the other.
    ''' </summary>
    Const 自機a As Integer = 21
    Const 自機bc As Integer = 21
    Const 自機d As Integer = 35
    Const データy As Integer = 329
    ''' <summary>
    ''' 40 past データy: 369 − 329.
    ''' </summary>
    Const A色表面y As Integer = 369
End Class
End Namespace
