Namespace Inventory.Metrics
Public Class InventoryMetrics
    '■■■■■■■■■■■■■■■■■■
    '■■■■■  写し元  ■■■■■
    '■■■■■■■■■■■■■■■■■■
    '---- 陸地についてる足
    Const 自機y As Integer = 10
    Const 自機故y As Integer = 6
    Const 自機bh As Integer = 21
    Const 自機向き As Integer = 37 '角度
    Const 自機x = 24
    Const 自機bx As Integer = 67
    Const 自機bw As Integer = 31
    ''' <summary>
    ''' A2y is written as its own literal, 30 past this one. Nothing derives one from the other, so
    ''' change both together to keep that gap.
    ''' </summary>
    Const Ay As Integer = 549
    ''' <summary>
    ''' 30 past Ay: 579 − 549.
    ''' </summary>
    Const A2y As Integer = 579

End Class
End Namespace
