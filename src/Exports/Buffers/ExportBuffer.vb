' Private size constants, an x pair of 197 and 227 that differ by 30, and a string array.
Namespace Exports.Buffers
Public Class ExportBuffer
    Const 自機y As Integer = 17
    Const 自機h As Integer = 5
    Const 自機品名h As Integer = 22
    Const 自機w As Integer = 6

    Const 自機満腹w As Integer = 9
    Const 自機満腹h As Integer = 9
    Const Ax As Integer = 197
    Const A2x As Integer = 227

    ''' <summary>
    ''' New String(5) {} allocates six elements, indexes 0 to 5, all Nothing.
    ''' </summary>
    Dim A品名() As String = New String(5) {}

End Class
End Namespace
