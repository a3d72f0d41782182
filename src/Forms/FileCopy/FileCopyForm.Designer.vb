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

        Friend WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents Label2 As System.Windows.Forms.Label
        Friend WithEvents _txtSrc As System.Windows.Forms.TextBox
        Friend WithEvents _txtDest As System.Windows.Forms.TextBox
        Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
        Friend WithEvents _btnSrc As System.Windows.Forms.Button
        Friend WithEvents _btnDest As System.Windows.Forms.Button
        Friend WithEvents _btnRun As System.Windows.Forms.Button
        Friend WithEvents Label3 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents _btnClose As System.Windows.Forms.Button
        Friend WithEvents ChkOverwrite As System.Windows.Forms.CheckBox
        Friend WithEvents Label7 As System.Windows.Forms.Label
    End Class
End Namespace
