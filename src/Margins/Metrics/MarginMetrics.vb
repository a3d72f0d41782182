Namespace Margins.Metrics
''' <summary>
''' Holds only five private Integer constants and no other members. Being private, they are visible
''' only inside this class.
''' </summary>
Public Class MarginMetrics
    '■■■■■■■■■■■■■■■■■■
    '■■■■■  プライベート定数  定数 ■■■■■
    '■■■■■■■■■■■■■■■■■■
    'Bht本の足移動
    Const 足f As Integer = 10
    Const 足b As Integer = 6
    Const 足f2 As Integer = 8
    Const 足fCnt As Integer = 95
    Const 加算 As Integer = 125     '左回転
End Class
End Namespace
