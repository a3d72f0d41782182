Namespace Imaging.Metrics
Public Class ImageMetrics
    Const ニク As Integer = 12
    Const ニクサガリ As Integer = 18
    Const ニク肥り As Integer = 29
    Const 爪 As Integer = 8
    Const 手 As Integer = 12
    ''' <summary>
    ''' 脚 and 脚長 both hold 23 but are separate constants, so either can change alone.
    ''' </summary>
    Const 脚 As Integer = 23
    Const 脚長 As Integer = 23

    ''' <summary>
    ''' B色の爪y will not follow if this value changes.
    ''' </summary>
    Const A色の爪y As Integer = 239
    ''' <summary>
    ''' 30 past A色の爪y: 269 − 239.
    ''' </summary>
    Const B色の爪y As Integer = 269

End Class
End Namespace
