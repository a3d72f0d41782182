' Being a Module, it holds a single project-wide copy of each field, and every Public field starts
' at 0 or Nothing until some code writes it.
Namespace Settings.State
Module AppState
    ''' <summary>
    ''' A bound of 6 gives seven entries; 頁レベルf below has five and UIフォント has eight.
    ''' </summary>
    Public 頁レベル() As Integer = New Integer(6) {}
    Public 頁レベルf() As Single = New Single(4) {}
    Public dictFound As Integer
    Public dictKana As String   '表示用文字列
    Public dictKey As String    '検索文字列
    Public dictX As Integer
    Public dictY As Integer
    Public dictP As Integer 'ページ数
    Public dictH As Integer   '1ページ目開始行
    Public pageCode As Integer
    Public pageIndex As Integer
    Public idxBx, idxAy As Integer  'インデックスの開始座標
    ''' <summary>
    ''' It is declared with no access modifier, so it is private to this module.
    ''' </summary>
    Const idxW As Integer = 8
    Public buf As String
    ''' <summary>
    ''' Holds a single backslash, since "\" needs no escaping in Visual Basic strings.
    ''' </summary>
    Public Const SL As String = "\"
    Public Const ラインステップ As Integer = 51
    Public Const ラインオフセット As Integer = 21
    Public Const UIFontW As Integer = 5
    Public UIフォント() As Single = New Single(7) {}
    Public dir As String
    Public sFLine As Integer
    Public sLLine As Integer
End Module
End Namespace
