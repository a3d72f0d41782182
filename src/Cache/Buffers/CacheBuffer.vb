' Private layout constants plus a string array, where 表面y 255 and 裏面y 285 differ by 30.
Namespace Cache.Buffers
Public Class CacheBuffer
    Const 自機y As Integer = 7
    Const 自機h As Integer = 30
    Const 自機w As Integer = 9
    Const 自機品名w As Integer = 11

    Const 表面y As Integer = 255
    Const 裏面y As Integer = 285

    ''' <summary>
    ''' An upper bound of 14 gives 15 slots, indexes 0 to 14, each Nothing until assigned.
    ''' </summary>
    Dim 頁品名(14) As String

End Class
End Namespace
