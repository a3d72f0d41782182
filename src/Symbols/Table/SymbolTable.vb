' Private constants: Single values, integer sizes without As clauses, two marker strings, a y pair
' of 435 and 465 that are 30 apart, and a five-entry list.
Namespace Symbols.Table
Public Class SymbolTable
    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写し元  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 両面 As Single = 0.001!
    Const 上下 As Single = 0.0001!
    Const 上高さ = 15
    Const h = 14
    Const Dy = 55
    Const Dh = 11 '爪なし台の高さ
    Const 層 = 10
    Const 半h = 3

    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写先  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 丸 As String = "○"
    Const 三角 As String = "△"

    Const A色回路y As Integer = 435
    Const A色裏面y As Integer = 465

    Const 時 As Integer = 4004
    Const 時h = 4
    ''' <summary>
    ''' Five entries, 0 to 3 then 15, the same values as the lists in ScanLayout and RowBuffer.
    ''' </summary>
    Dim 時y() As Integer = {0, 1, 2, 3, 15}


End Class
End Namespace
