Namespace Reports.Metrics
Public Class ReportMetrics
    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写し元  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機y As Integer = 18
    Const 自機x As Integer = 25
    Const 自機w As Integer = 53

    ''' <summary>
    ''' A色裏面y is written separately, 40 higher. Nothing derives it from this value, so adjust both
    ''' to keep the gap.
    ''' </summary>
    Const A色表面y As Integer = 347
    ''' <summary>
    ''' 40 below A色表面y: 387 − 347.
    ''' </summary>
    Const A色裏面y As Integer = 387

End Class
End Namespace
