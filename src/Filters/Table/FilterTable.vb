' Private copy-source constants, a y pair of 257 and 287 that are 30 apart, and an index list
' holding 15 values from 0 to 15 with only 12 left out.
Namespace Filters.Table
Public Class FilterTable
    Const 両面 As Single = 0.001!   'ラジアン
    Const 体捌き As Single = 0.0001!

    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写し元　絶対見失うから要保存  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機o As Integer = 8
    Const 自機y As Integer = 16
    Const 自機x As Integer = 12
    Const 仲間h As Integer = 2
    Const 仲間w As Integer = 14

    Const Ay As Integer = 257
    Const A2y As Integer = 287
    Dim 頁品名() As Integer = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 13, 14, 15}
End Class
End Namespace
