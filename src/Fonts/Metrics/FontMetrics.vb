Namespace Fonts.Metrics
Public Class FontMetrics
    Const 両面 As Single = 0.001!   'ラジアン
    Const 体捌き As Single = 0.0001!
    ''' <summary>
    ''' These three public constants all hold 4 but are independent. Public Const values are
    ''' compiled into callers, so those callers must be rebuilt after a change.
    ''' </summary>
    Public Const 自機下高さ As Integer = 4
    Public Const 不良スケール As Integer = 4
    Public Const airDropScale As Integer = 4

    Const ZランY As Integer = 171
    ''' <summary>
    ''' 30 past ZランY: 201 − 171.
    ''' </summary>
    Const Aバリたまご別ID As Integer = 201
End Class
End Namespace
