' Private constants that the header marks as shared by copy source and destination, with 表面y 421
' and 裏面y 451 set 30 apart.
Namespace Glyphs.Table
Public Class GlyphTable
    '■■■■■■■■■■■■■■■■■■
    '■■■■■  プライベート定数  定数 ■■■■■
    '■■■■■■■■■■■■■■■■■■
    '写し元・先
    Const 両面 As Single = 0.001!
    Const 上下 As Single = 0.0001!
    Const 爪y As Integer = 25
    Const 爪h As Integer = 12
    Const 爪下 As Integer = 57
    Const 爪下高 As Integer = 21
    Const 傾y As Integer = 8
    Const 傾h As Integer = 53
    Const 傾w As Integer = 22
    Const 表面y As Integer = 421
    Const 裏面y As Integer = 451
    Const 懐h As Integer = 7

    ''' <summary>
    ''' The entries are not in ascending order: 9 comes after 13 and 14, so a walk by index meets
    ''' them in that order.
    ''' </summary>
    Dim 位置() As Integer = {0, 1, 2, 3, 13, 14, 9, 15}

End Class
End Namespace
