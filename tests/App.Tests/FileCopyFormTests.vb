Namespace Forms.FileCopy
    ''' <summary>
    ''' Drives the real window, shown (a hidden form's button ignores PerformClick), on folders made under a fresh temp folder.
    ''' </summary>
    Public Class FileCopyFormTests
        Implements IDisposable

        ''' <summary>
        ''' Each test gets its own random folder under the temp path, so runs never share files; src
        ''' and dest are only paths until a test creates something in them.
        ''' </summary>
        Private ReadOnly root As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        Private ReadOnly src As String = IO.Path.Combine(root, "src")
        Private ReadOnly dest As String = IO.Path.Combine(root, "dest")
        Private ReadOnly form As New App.Forms.FileCopy.FileCopyForm()

        Public Sub New()
            ' Each test gets a new instance of this class, and so a new form that is already shown
            ' before any button is clicked.
            form.Show()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            form.Dispose()
            ' The recursive delete removes every file that the test or the form created; the
            ' Exists check covers tests that never made root.
            If IO.Directory.Exists(root) Then IO.Directory.Delete(root, True)
        End Sub

        Private Function MakeFile(path As String, text As String) As String
            Dim full As String = IO.Path.Combine(root, path)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(full))
            IO.File.WriteAllText(full, text)
            Return full
        End Function

        ''' <summary>
        ''' All three inputs are set before each click, so a second call never inherits the previous
        ''' run's overwrite choice; the outcome is read back from Label7.
        ''' </summary>
        Private Sub Run(source As String, destination As String, overwrite As Boolean)
            form.txtSrc.Text = source
            form.txtDest.Text = destination
            form.ChkOverwrite.Checked = overwrite
            form.btnRun.PerformClick()
        End Sub

        <Fact>
        Public Sub RunCopiesTheCodeFoldersOnly()
            ' Four of these codes are expected in dest and two are not; each folder gets one file
            ' named after itself that holds its own name.
            For Each folder As String In {"R01", "R17", "S01", "S14", "R16", "X99"}
                MakeFile(IO.Path.Combine("src", folder, folder & ".txt"), folder)
            Next
            MakeFile(IO.Path.Combine("src", "R01", "more.txt"), "more")
            Run(src, dest, False)
            For Each code As String In {"R01", "R17", "S01", "S14"}
                Assert.Equal(code, IO.File.ReadAllText(IO.Path.Combine(dest, code, code & ".txt")))
            Next
            Assert.True(IO.File.Exists(IO.Path.Combine(dest, "R01", "more.txt")))
            Assert.False(IO.Directory.Exists(IO.Path.Combine(dest, "R16")))
            Assert.False(IO.Directory.Exists(IO.Path.Combine(dest, "X99")))
            ' Five files are counted: one for each of the four copied folders, plus more.txt. So
            ' every file in a folder counts, not only the first.
            Assert.StartsWith("5 ", form.Label7.Text)
        End Sub

        <Fact>
        Public Sub RunReplacesAnExistingFileOnlyWithOverwrite()
            MakeFile(IO.Path.Combine("src", "R02", "a.txt"), "new")
            MakeFile(IO.Path.Combine("src", "R02", "b.txt"), "b")
            Dim existing As String = MakeFile(IO.Path.Combine("dest", "R02", "a.txt"), "old")
            ' Without overwrite, a.txt already exists in dest and is left alone, so only b.txt
            ' copies and the count is 1.
            Run(src, dest, False)
            Assert.Equal("old", IO.File.ReadAllText(existing))
            Assert.StartsWith("1 ", form.Label7.Text)
            ' Both files now exist in dest, so with overwrite both are replaced and the count
            ' rises to 2.
            Run(src, dest, True)
            Assert.Equal("new", IO.File.ReadAllText(existing))
            Assert.StartsWith("2 ", form.Label7.Text)
        End Sub

        <Fact>
        Public Sub RunWithoutBothFoldersCopiesNothingAndSaysWhy()
            MakeFile(IO.Path.Combine("src", "R01", "a.txt"), "a")
            ' Each bad input is tried on its own, so the message must name the box that is empty.
            Run("", dest, False)
            Assert.Contains("写し元", form.Label7.Text)
            Run(src, "", False)
            Assert.Contains("写先", form.Label7.Text)
            Dim missing As String = IO.Path.Combine(root, "missing")
            Run(missing, dest, False)
            Assert.Contains(missing, form.Label7.Text)
            ' After three rejected runs, dest must not have been created.
            Assert.False(IO.Directory.Exists(dest))
        End Sub

        <Fact>
        Public Sub BrowsePutsTheChosenFolderInItsOwnBox()
            Dim openedAt As New List(Of String)
            ' ShowDialog blocks the test thread, so a timer that ticks on the dialog's message
            ' loop answers it.
            Dim timer As New Timer With {.Interval = 100}
            ' Answers the modal folder dialog: picks Desktop > Personal in its tree, then OK.
            AddHandler timer.Tick,
                Sub()
                    ' Any open form other than the main one is taken to be the dialog; ticks
                    ' before it opens do nothing.
                    Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                    If dialog Is Nothing Then Exit Sub
                    ' This records the path the dialog started at, read while the dialog is still
                    ' open.
                    openedAt.Add(form.FolderBrowserDialog1.SelectedPath)
                    Dim tree As TreeView = dialog.Controls.OfType(Of TreeView)().First()
                    tree.SelectedNode = tree.Nodes(0).Nodes(0)
                    dialog.AcceptButton.PerformClick()
                End Sub
            timer.Start()
            Dim personal As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            form.txtSrc.Text = src
            form.txtDest.Text = dest
            form.btnSrc.PerformClick()
            Assert.Equal(personal, form.txtSrc.Text)
            Assert.Equal(dest, form.txtDest.Text)
            form.btnDest.PerformClick()
            ' Disposing the timer stops it, so no later tick acts on another form.
            timer.Dispose()
            Assert.Equal(personal, form.txtDest.Text)
            ' The dialog opened at each box's current path: src for the source button and dest for
            ' the destination button.
            Assert.Equal({src, dest}, openedAt)
        End Sub

        <Fact>
        Public Sub CloseClosesTheWindow()
            form.btnClose.PerformClick()
            ' Clicking Close disposes the form rather than only hiding it.
            Assert.True(form.IsDisposed)
        End Sub
    End Class
End Namespace
