' Private constants for a copy source, with an x pair of 195 and 225 that differ by 30, plus a
' nine-entry position list that skips 3 and 7 through 12.
Namespace Drawing.Layout
Public Class DrawingLayout
    Const 両面 As Single = 0.001!   'ラジアン
    Const 体捌き As Single = 0.0001!

    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写し元  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機情y As Integer = 4
    Const 輪y As Integer = 24
    Const 輪h As Integer = 10
    Const Ax As Integer = 195
    Const A2x As Integer = 225
    Const 自機w As Integer = 8
    Dim 位置() As Integer = {0, 1, 2, 4, 5, 6, 13, 14, 15}

End Class
End Namespace
