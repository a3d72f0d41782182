' Private constants for both copy source and destination, a y pair of 451 and 481 that are 30
' apart, a six-slot string array and a five-entry list.
Namespace Rows.Buffers
Public Class RowBuffer
    Const 両面 As Single = 0.001!   'ラジアン
    Const 上下 As Single = 0.0001!

    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写し元・写先  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 体y As Integer = 17
    Const 体h As Integer = 17
    Const 体w As Integer = 54
    Const 上十字y As Integer = 16
    Const 上十字h As Integer = 15
    Const 腕y As Integer = 26
    Const A色表面y As Integer = 451
    Const A色裏面y As Integer = 481

    Dim A品名() As String = New String(5) {}
    Const 時y As Integer = 4
    ''' <summary>
    ''' Five entries: 0 to 3, then 15.
    ''' </summary>
    Dim 時h() As Integer = {0, 1, 2, 3, 15}


End Class
End Namespace
