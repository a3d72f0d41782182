' Private layout constants plus one public value, 段数 = 4, that code outside the class can read;
' the y pair 291 and 321 is 30 apart.
Namespace Settings.Scan
Public Class ScanLayout
    Const 両面 As Single = 0.001!   'ラジアン
    Const 上下 As Single = 0.0001!
    Public Const 段数 As Integer = 4

    Const 自機h As Integer = 20
    Const 自機y As Integer = 26
    Const 自機3 As Integer = 3
    Const 自機x As Integer = 18
    Const 自機w As Integer = 16

    Const A色表面y As Integer = 291
    Const A色裏面y As Integer = 321

    Const 時 As Integer = 4028
    Const 時h As Integer = 4
    ''' <summary>
    ''' Five entries: 0 to 3, then 15.
    ''' </summary>
    Dim 時y() As Integer = {0, 1, 2, 3, 15}
End Class
End Namespace
