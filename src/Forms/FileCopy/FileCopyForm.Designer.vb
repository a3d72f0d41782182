Namespace Forms.FileCopy
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class FileCopyForm
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        Private components As System.ComponentModel.IContainer

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.Label2 = New System.Windows.Forms.Label()
            Me.txtSrc = New System.Windows.Forms.TextBox()
            Me.txtDest = New System.Windows.Forms.TextBox()
            Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
            Me.btnSrc = New System.Windows.Forms.Button()
            Me.btnDest = New System.Windows.Forms.Button()
            Me.btnRun = New System.Windows.Forms.Button()
            Me.Label3 = New System.Windows.Forms.Label()
            Me.Label4 = New System.Windows.Forms.Label()
            Me.Label5 = New System.Windows.Forms.Label()
            Me.Label6 = New System.Windows.Forms.Label()
            Me.btnClose = New System.Windows.Forms.Button()
            Me.ChkOverwrite = New System.Windows.Forms.CheckBox()
            Me.Label7 = New System.Windows.Forms.Label()
            Me.SuspendLayout()
            '
            'Label1
            '
            Me.Label1.AutoSize = True
            Me.Label1.Location = New System.Drawing.Point(12, 15)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(80, 12)
            Me.Label1.TabIndex = 0
            Me.Label1.Text = "写し元フォルダ"
            '
            'txtSrc
            '
            Me.txtSrc.Location = New System.Drawing.Point(110, 12)
            Me.txtSrc.Name = "txtSrc"
            Me.txtSrc.Size = New System.Drawing.Size(360, 19)
            Me.txtSrc.TabIndex = 1
            '
            'btnSrc
            '
            Me.btnSrc.Location = New System.Drawing.Point(480, 10)
            Me.btnSrc.Name = "btnSrc"
            Me.btnSrc.Size = New System.Drawing.Size(75, 23)
            Me.btnSrc.TabIndex = 2
            Me.btnSrc.Text = "参照..."
            '
            'Label2
            '
            Me.Label2.AutoSize = True
            Me.Label2.Location = New System.Drawing.Point(12, 45)
            Me.Label2.Name = "Label2"
            Me.Label2.Size = New System.Drawing.Size(68, 12)
            Me.Label2.TabIndex = 3
            Me.Label2.Text = "写先フォルダ"
            '
            'txtDest
            '
            Me.txtDest.Location = New System.Drawing.Point(110, 42)
            Me.txtDest.Name = "txtDest"
            Me.txtDest.Size = New System.Drawing.Size(360, 19)
            Me.txtDest.TabIndex = 4
            '
            'btnDest
            '
            Me.btnDest.Location = New System.Drawing.Point(480, 40)
            Me.btnDest.Name = "btnDest"
            Me.btnDest.Size = New System.Drawing.Size(75, 23)
            Me.btnDest.TabIndex = 5
            Me.btnDest.Text = "参照..."
            '
            'ChkOverwrite
            '
            Me.ChkOverwrite.AutoSize = True
            Me.ChkOverwrite.Location = New System.Drawing.Point(110, 72)
            Me.ChkOverwrite.Name = "ChkOverwrite"
            Me.ChkOverwrite.Size = New System.Drawing.Size(180, 16)
            Me.ChkOverwrite.TabIndex = 6
            Me.ChkOverwrite.Text = "写先にあるファイルを上書きする"
            '
            'Label3
            '
            Me.Label3.AutoSize = True
            Me.Label3.Location = New System.Drawing.Point(12, 102)
            Me.Label3.Name = "Label3"
            Me.Label3.Size = New System.Drawing.Size(90, 12)
            Me.Label3.TabIndex = 7
            Me.Label3.Text = "写すフォルダ"
            '
            'Label4
            '
            Me.Label4.AutoSize = True
            Me.Label4.Location = New System.Drawing.Point(110, 102)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(250, 12)
            Me.Label4.TabIndex = 8
            Me.Label4.Text = "R01～R15、R17、R18（R16 はありません）"
            '
            'Label5
            '
            Me.Label5.AutoSize = True
            Me.Label5.Location = New System.Drawing.Point(110, 122)
            Me.Label5.Name = "Label5"
            Me.Label5.Size = New System.Drawing.Size(70, 12)
            Me.Label5.TabIndex = 9
            Me.Label5.Text = "S01～S14"
            '
            'Label6
            '
            Me.Label6.AutoSize = True
            Me.Label6.Location = New System.Drawing.Point(110, 142)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(330, 12)
            Me.Label6.TabIndex = 10
            Me.Label6.Text = "写し元にないコードと、コードでないフォルダは飛ばします"
            '
            'Label7
            '
            Me.Label7.AutoSize = True
            Me.Label7.Location = New System.Drawing.Point(12, 175)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(200, 12)
            Me.Label7.TabIndex = 11
            Me.Label7.Text = "フォルダを選んで実行を押してください"
            '
            'btnRun
            '
            Me.btnRun.Location = New System.Drawing.Point(399, 205)
            Me.btnRun.Name = "btnRun"
            Me.btnRun.Size = New System.Drawing.Size(75, 23)
            Me.btnRun.TabIndex = 12
            Me.btnRun.Text = "実行"
            '
            'btnClose
            '
            Me.btnClose.Location = New System.Drawing.Point(480, 205)
            Me.btnClose.Name = "btnClose"
            Me.btnClose.Size = New System.Drawing.Size(75, 23)
            Me.btnClose.TabIndex = 13
            Me.btnClose.Text = "閉じる"
            '
            'FileCopyForm
            '
            Me.ClientSize = New System.Drawing.Size(567, 240)
            Me.Controls.Add(Me.Label1)
            Me.Controls.Add(Me.txtSrc)
            Me.Controls.Add(Me.btnSrc)
            Me.Controls.Add(Me.Label2)
            Me.Controls.Add(Me.txtDest)
            Me.Controls.Add(Me.btnDest)
            Me.Controls.Add(Me.ChkOverwrite)
            Me.Controls.Add(Me.Label3)
            Me.Controls.Add(Me.Label4)
            Me.Controls.Add(Me.Label5)
            Me.Controls.Add(Me.Label6)
            Me.Controls.Add(Me.Label7)
            Me.Controls.Add(Me.btnRun)
            Me.Controls.Add(Me.btnClose)
            Me.Name = "FileCopyForm"
            Me.Text = "フォルダのコピー"
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub

        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents txtSrc As System.Windows.Forms.TextBox
        Friend WithEvents txtDest As System.Windows.Forms.TextBox
        Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
        Friend WithEvents btnSrc As System.Windows.Forms.Button
        Friend WithEvents btnDest As System.Windows.Forms.Button
        Friend WithEvents btnRun As System.Windows.Forms.Button
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents btnClose As System.Windows.Forms.Button
        Friend WithEvents ChkOverwrite As System.Windows.Forms.CheckBox
        Friend WithEvents Label7 As System.Windows.Forms.Label
    End Class
End Namespace
