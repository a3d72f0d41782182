Namespace Documents.Buffers
Public Class DocumentBuffer
    '■■■■■■■■■■■■■■■■■■
    '■■■■■■  写し元  ■■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機y As Integer = 11
    Const 自機h As Integer = 20
    Const 自機x As Integer = 27

    ''' <summary>
    ''' 表面y and 裏面y are separate literals 30 apart, so change both to keep the gap.
    ''' </summary>
    Const 表面y As Integer = 255
    Const 裏面y As Integer = 285

    ''' <summary>
    ''' Bound 14 gives fifteen slots, 0 to 14.
    ''' </summary>
    Dim 頁品名(14) As String

    ''' <summary>
    ''' Both start at 0 for each new instance, and no member here sets them.
    ''' </summary>
    Dim 共通x As Integer
    Dim 共通y As Integer

End Class
End Namespace
