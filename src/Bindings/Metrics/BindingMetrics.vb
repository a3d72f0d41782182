' Private constants only: two small Single values and a copy-source block whose two large y
' values, 209 and 239, sit 30 apart.
Namespace Bindings.Metrics
Public Class BindingMetrics
    Const 両面 As Single = 0.001!   'ラジアン
    Const 体捌き As Single = 0.0001!

    '■■■■■■■■■■■■■■■■■■
    '■■■■■■  写し元  ■■■■■■
    '■■■■■■■■■■■■■■■■■■
    Const 自機y As Integer = 9
    Const 自機x As Integer = 5
    Const 自機w As Integer = 9
    Const 自機w1 As Integer = 7
    Const 自機A表面y As Integer = 209
    Const 自機A裏面y As Integer = 239

End Class
End Namespace
