' Private copy-source constants, an x pair of 203 and 233 that differ by 30, and two arrays.
Namespace Lists
Public Class ListBuffer
    Const 両面 As Single = 0.001!
    Const 体捌き As Single = 0.0001!

    '■■■■■■■■■■■■■■■■■■
    '■■■■■■  写し元  ■■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機y As Integer = 14
    Const 自機h As Integer = 15
    Const 自機x As Integer = 21

    Const 両y As Integer = 7
    Const 両h As Integer = 10

    Const Ax As Integer = 203
    Const A2x As Integer = 233

    ''' <summary>
    ''' A bound of 2 gives three string slots; bodyH's bound of 10 gives eleven integers, all
    ''' starting at 0.
    ''' </summary>
    Dim 頁品名() As String = New String(2) {}
    Dim bodyH() As Integer = New Integer(10) {}
End Class
End Namespace
