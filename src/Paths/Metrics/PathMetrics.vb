' Private x and y offsets, a y pair of 447 and 477 that differ by 30, and two Single constants.
Namespace Paths.Metrics
Public Class PathMetrics
    Const fx As Integer = 14
    Const rx As Integer = 6
    Const 仲 As Integer = 16
    Const 傾く As Integer = 47

    Const f足y As Integer = 21
    Const r足y As Integer = 41
    Const 仲y As Integer = 25
    Const 傾きy As Integer = 11

    Const A色上y As Integer = 447
    Const A色裏面y As Integer = 477
    Const 両面 As Single = 0.001
    ''' <summary>
    ''' At 0.00001 this is ten times smaller than the 0.0001 that the other files here use for 上下.
    ''' </summary>
    Const 上下 As Single = 0.00001
End Class
End Namespace
