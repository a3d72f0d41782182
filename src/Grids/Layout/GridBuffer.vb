' Private constants and an 11-entry index list, where 表面サイズy 327 and 裏面サイズy 357 differ by 30.
Namespace Grids.Layout
Public Class GridBuffer

    '■■■■■■■■■■■■■■■■■■
    '■■■■■  プライベート定数  定数 ■■■■■
    '■■■■■■■■■■■■■■■■■■

    Const 両面 As Single = 0.001!   'ラジアン
    Const 上下 As Single = 0.0001!
    Const 自機3 As Integer = 2
    Const 自機h As Integer = 31
    Const 自機残y As Integer = 14
    Const 半4h As Integer = 3
    Const 両h As Integer = 10
    Const 表面サイズy As Integer = 327
    Const 裏面サイズy As Integer = 357

    ''' <summary>
    ''' Values run from 0 to 15 in ascending order, leaving out 6, 7, 10, 11 and 12.
    ''' </summary>
    Dim A写() As Integer = {0, 1, 2, 3, 4, 5, 8, 9, 13, 14, 15}

End Class
End Namespace
