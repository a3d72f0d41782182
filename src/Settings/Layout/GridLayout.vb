' Private coordinate constants for the 自機 and 翼 regions, a 砲台 y pair of 505 and 535 that differ by
' 30, and a six-entry x list.
Namespace Settings.Layout
Public Class GridLayout
    Const 両面 As Single = 0.001!   'ラジアン
    Const 体捌き As Single = 0.0001!

    '===== 自機座標
    Const 自機y As Integer = 22
    Const 自機x As Integer = 12
    Const 自機w As Integer = 62
    Const 自機h As Integer = 15

    Const 翼y As Integer = 10
    Const 翼x As Integer = 55
    Const 翼w As Integer = 27

    Const 砲台前y As Integer = 505
    Const 砲台後y As Integer = 535
    Const 砲台dx As Integer = 5

    ''' <summary>
    ''' Ascending values from 0 to 15, with only 9 between 3 and 15.
    ''' </summary>
    Dim 砲台x() As Integer = {0, 1, 2, 3, 9, 15}
End Class
End Namespace
