' Private layout constants: offsets and sizes, a y pair of 191 and 221 that differ by 30, and two
' Single values, 0.001 and 0.00001.
Namespace Shapes.Metrics
Public Class ShapeMetrics
    Const 自機x As Integer = 6
    Const 自機3 As Integer = 3
    Const HPy As Integer = 9
    Const 残残y As Integer = 13
    Const 残残w As Integer = 9
    Const 残残h As Integer = 18
    Const 残時y As Integer = 15
    Const Bht本表面y As Integer = 191
    Const Bht本裏面y As Integer = 221
    Const 組立上下 As Single = 0.001!
    Const 組立微小 As Single = 0.00001!

End Class
End Namespace
