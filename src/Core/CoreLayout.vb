' Private layout constants, a 9-by-4 integer table and four index constants numbered 0 to 3, with
' A色表y 291 and A色裏y 321 set 30 apart.
Namespace Core
Public Class CoreLayout
    '■■■■■■■■■■■■■■■■■■
    '■■■■■■  写し元  ■■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 全y As Integer = 29
    Const 全h As Integer = 19
    Const 全w = 21
    Const 弓兵y As Integer = 4

    ''' <summary>
    ''' Bounds 8 and 3 give 9 rows by 4 columns, 36 cells, all 0 until filled.
    ''' </summary>
    Dim 頁y(8, 3) As Integer
    Const A色表y As Integer = 291
    Const A色裏y As Integer = 321
    Const Bht本表y As Integer = 9
    Const 素0p As Integer = 0     '素  通常A
    Const 捌1p As Integer = 1     '素  捌き
    Const 素2p As Integer = 2     '装備 通常A
    Const 捌3p As Integer = 3     '装備 捌き

End Class
End Namespace
