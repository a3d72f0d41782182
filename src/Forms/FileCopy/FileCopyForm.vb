Namespace Forms.FileCopy
    Public Class FileCopyForm
        ''' <summary>
        ''' Must equal the last index of rCodes, because the copy loop reads rCodes(1) through
        ''' rCodes(R_MAX). S_MAX plays the same role for sCodes.
        ''' </summary>
        Private Const R_MAX As Integer = 17
        Private Const S_MAX As Integer = 14
        ''' <summary>
        ''' Counts the files copied by the latest run. It is reset when the run starts and reported
        ''' in Label7 when it ends.
        ''' </summary>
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
            AddHandler btnSrc.Click, AddressOf btnSrc_Click
            AddHandler btnDest.Click, AddressOf btnDest_Click
            AddHandler btnRun.Click, AddressOf btnRun_Click
            AddHandler btnClose.Click, AddressOf btnClose_Click
        End Sub

        ''' <summary>
        ''' Opens the dialog at the current path. On Cancel the text box keeps its value.
        ''' </summary>
        Private Sub btnSrc_Click(sender As Object, e As EventArgs)
            FolderBrowserDialog1.SelectedPath = txtSrc.Text
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                txtSrc.Text = FolderBrowserDialog1.SelectedPath
            End If
        End Sub

        Private Sub btnDest_Click(sender As Object, e As EventArgs)
            FolderBrowserDialog1.SelectedPath = txtDest.Text
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                txtDest.Text = FolderBrowserDialog1.SelectedPath
            End If
        End Sub

        ''' <summary>
        ''' Copies the files of each code's folder under the source into the same folder under the destination.
        ''' </summary>
        Private Sub btnRun_Click(sender As Object, e As EventArgs)
            counter = 0
            ' Only blank paths are rejected here. A missing destination is fine because
            ' CreateDirectory below creates it.
            If txtSrc.Text = "" OrElse txtDest.Text = "" Then
                Label7.Text = "写し元と写先のフォルダを指定してください"
                Exit Sub
            End If
            If Not IO.Directory.Exists(txtSrc.Text) Then
                Label7.Text = "写し元のフォルダがありません: " & txtSrc.Text
                Exit Sub
            End If
            For i As Integer = 1 To R_MAX + S_MAX
                ' One index walks both tables: i = 5 gives rCodes(5) "R05", i = 18 gives sCodes(1)
                ' "S01", and i = 31 gives "S14". If() evaluates only the chosen branch, so sCodes
                ' is never read with a negative index.
                Dim code As String = If(i <= R_MAX, rCodes(i), sCodes(i - R_MAX))
                Dim srcDir As String = IO.Path.Combine(txtSrc.Text, code)
                If Not IO.Directory.Exists(srcDir) Then Continue For
                Dim destDir As String = IO.Path.Combine(txtDest.Text, code)
                IO.Directory.CreateDirectory(destDir)
                ' GetFiles returns only the folder's top level, so subfolders are not copied.
                For Each srcFile As String In IO.Directory.GetFiles(srcDir)
                    Dim destFile As String = IO.Path.Combine(destDir, IO.Path.GetFileName(srcFile))
                    ' With overwrite off, existing targets are skipped and not counted. With it
                    ' on, the True argument to Copy replaces them.
                    If IO.File.Exists(destFile) AndAlso Not ChkOverwrite.Checked Then Continue For
                    ' An IO error here ends the handler before Label7 is updated, and files
                    ' already copied stay in place.
                    IO.File.Copy(srcFile, destFile, True)
                    counter += 1
                Next
            Next
            Label7.Text = counter & " 個のファイルを写しました"
        End Sub

        Private Sub btnClose_Click(sender As Object, e As EventArgs)
            Me.Close()
        End Sub
    End Class
End Namespace
