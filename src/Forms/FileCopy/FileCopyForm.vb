Namespace Forms.FileCopy
    Public Class FileCopyForm
        Private Const R_MAX As Integer = 17
        Private Const S_MAX As Integer = 14
        Private counter As Integer
        ''' <summary>
        ''' Entry 0 is empty and R_MAX is the last index; there is no R16, so rCodes(16) is "R17".
        ''' </summary>
        Private rCodes() As String = {"", "R01", "R02", "R03", "R04", "R05", "R06", "R07", "R08", "R09", "R10", "R11", "R12", "R13", "R14", "R15", "R17", "R18"}
        Private sCodes() As String = {"", "S01", "S02", "S03", "S04", "S05", "S06", "S07", "S08", "S09", "S10", "S11", "S12", "S13", "S14"}

        Public Sub New()
            InitializeComponent()
            ' Must follow InitializeComponent, which creates the buttons; AddHandler on Nothing
            ' throws.
            AddHandler _btnSrc.Click, AddressOf btnSrc_Click
            AddHandler _btnDest.Click, AddressOf btnDest_Click
            AddHandler _btnRun.Click, AddressOf btnRun_Click
            AddHandler _btnClose.Click, AddressOf btnClose_Click
        End Sub
    End Class
End Namespace
