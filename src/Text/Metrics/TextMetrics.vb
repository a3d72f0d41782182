' Private coordinate constants, except 自機高さ (26), which is public so code outside the class can
' read it.
Namespace Text.Metrics
Public Class TextMetrics
    Const 両面 As Single = 0.001!   'ラジアン
    Const 体捌き As Single = 0.0001!

    '===== 自機座標
    Public Const 自機高さ As Integer = 26

    Const 自機y As Integer = 9
    Const 自機x As Integer = 4
    Const 自機w As Integer = 15
End Class
End Namespace
