Namespace Billing.Metrics
Public Class BillingMetrics
    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写し元と座標  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const y As Integer = 30
    Const x = 27
    Const h As Integer = 37
    Const 尻y As Integer = 30
    Const 尻h As Integer = 9
    Const 尻A As Integer = 11

    ''' <summary>
    ''' A2y is its own literal rather than Ay + 30, so changing Ay alone breaks that gap.
    ''' </summary>
    Const Ay As Integer = 711
    ''' <summary>
    ''' 30 past Ay: 741 − 711.
    ''' </summary>
    Const A2y As Integer = 741
End Class
End Namespace
