' Private constants: a Single pair, copy-source coordinates, a y pair of 107 and 137 that sit 30
' apart, and an index list of five entries ending in 15.
Namespace Data.Metrics
Public Class DataMetrics
    '■■■■■■■■■■■■■■■■■■
    '■■■■■  プライベート定数  定数 ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 両面 As Single = 0.001!   'ラジアン
    Const 上下 As Single = 0.0001!

    '■■■■■■■■■■■■■■■■■■
    '■■■■■  座標  写し元 ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機x As Integer = 8
    Const 自機y As Integer = 9
    Const 台y  As Integer = 5
    Const 台h As Integer = 8
    Const 台w As Integer = 4
    Const A色上y As Integer = 107
    Const A色裏面y As Integer = 137
    ''' <summary>
    ''' At 4020 it lies far above every other y value in this class.
    ''' </summary>
    Const A品名y As Integer = 4020  '添字の座標
    Const A品名h As Integer = 4

    Dim A品名() As Integer = {0, 1, 2, 3, 15}
End Class
End Namespace
