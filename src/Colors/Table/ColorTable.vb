' Private angle and offset constants and a copy-source block, plus an index list of 12 values from
' 0 to 15 that skips 6, 7, 10 and 11.
Namespace Colors.Table
Public Class ColorTable
    Const 両面 As Single = 0.001!   'ラジアン
    Const 体捌き As Single = 0.0001!

    '写し元
    Const 腕y As Integer = 14
    Const 肘y As Integer = 18
    Const 肘h As Integer = 2
    Const 手前w As Integer = 10
    Const 後手w As Integer = 11

    Const A色腕y As Integer = 299
    Const B色上半身y As Integer = 329
    Dim 部位x() As Integer = {0, 1, 2, 3, 4, 5, 8, 9, 12, 13, 14, 15}

End Class
End Namespace
