' Private copy-source constants, three public R values that code outside the class can read, and a
' copy-destination pair, 215 and 245, that differ by 30.
Namespace Borders.Metrics
Public Class BorderMetrics
    '■■■■■■■■■■■■■■■■■■
    '■■■■■■  写し元  ■■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機y As Integer = 12
    Const 自機x As Integer = 21
    Public Const Rx As Integer = 17
    Public Const Ry As Integer = 26
    Public Const Rw As Integer = 9

    '■■■■■■■■■■■■■■■■■■
    '■■■■■■  写先  ■■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const Fx As Integer = 215
    Const Fy As Integer = 245

End Class
End Namespace
