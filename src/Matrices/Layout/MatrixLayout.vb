' Private y constants, a pair of 327 and 357 set 30 apart, and a 5-by-8 integer grid of 40 cells.
Namespace Matrices.Layout
Public Class MatrixLayout
    Const Hy As Integer = 15
    Const Sy1 As Integer = 25
    Const Sy2 As Integer = 9
    Const Ly1 As Integer = 11

    Const A表面_Sy As Integer = 327
    Const A裏面_Sy As Integer = 357

    Dim buf(4, 7) As Integer
End Class
End Namespace
