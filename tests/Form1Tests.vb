''' <summary>
''' Drives the real Form1 as a user would: it is shown, so Form1_Load runs, and an entry is clicked
''' by raising its LinkLabel's LinkClicked, so the Handles clauses pick the handler. Links are seen
''' through stubs/xdg-open, which records them in a temporary file.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Resolves to the repository's stubs folder four directories above the test binaries, where
    ''' the recording xdg-open lives.
    ''' </summary>
    Private ReadOnly stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
    Private ReadOnly searchPath As String = Environment.GetEnvironmentVariable("PATH")
    Private ReadOnly openedLinks As String = Path.GetTempFileName()
    ' Caption of every modal box, in the order they were shown.
    Private ReadOnly boxes As New List(Of String)

    Public Sub New()
        ' Putting stubs first on PATH makes the xdg-open that Process.Start launches resolve to
        ' the recording stub instead of the desktop's handler.
        Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & searchPath)
        ' Set in this process's environment so the xdg-open child process inherits the path of the
        ' file to record into.
        Environment.SetEnvironmentVariable("OPENED_LINKS", openedLinks)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Restores the saved PATH, which also undoes any change a test made to it mid-run.
        Environment.SetEnvironmentVariable("PATH", searchPath)
        File.Delete(openedLinks)
    End Sub

    ''' <summary>
    ''' Shows a new Form1 on an STA thread and runs the steps on it. A timer records the caption of
    ''' each modal box and closes it, as a user pressing OK would.
    ''' </summary>
    Private Sub WithForm(ByVal steps As Action(Of Form1))
        ' An exception on the UI thread would otherwise be lost; it is kept here and rethrown on
        ' the test thread once the UI thread has been joined.
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                ' A Windows Forms timer ticks on the UI thread, so it can close message boxes
                ' while their own modal loops pump messages, including the box shown during
                ' Form1_Load.
                Dim closer As New Windows.Forms.Timer With {.Interval = 100}
                AddHandler closer.Tick,
                    Sub()
                        ' The Modal filter skips Form1, which is shown modelessly; ToList takes a
                        ' snapshot because closing a form changes OpenForms during the loop.
                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                            boxes.Add(box.Text)
                            box.Close()
                        Next
                    End Sub
                closer.Start()
                Try
                    Using window As New Form1()
                        ' Show raises Load, so the load-time box has already been recorded and
                        ' closed before the steps run.
                        window.Show()
                        steps(window)
                    End Using
                Catch ex As Exception
                    failure = ex
                End Try
                closer.Dispose()
            End Sub)
        ' WinForms controls and the Clipboard calls in the steps need a single-threaded apartment.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ' Waiting here lets assertions made after WithForm see every caption the timer recorded.
        ui.Join()
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Shared Sub ClickEntry(ByVal window As Form1, ByVal name As String, ByVal button As MouseButtons)
        ' The search includes child controls because the labels sit inside tab pages; Single fails
        ' if the name matches no control or more than one.
        Dim label As LinkLabel = CType(window.Controls.Find(name, True).Single(), LinkLabel)
        ' OnLinkClicked is protected, so it is called by reflection; it raises LinkClicked for the
        ' first link with the chosen button, reaching the handler bound by Handles.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(label, {New LinkLabelLinkClickedEventArgs(label.Links(0), button)})
    End Sub

    ''' <summary>The links recorded so far, waiting a little for the count that is expected.</summary>
    Private Function Opened(ByVal expected As Integer) As String()
        ' xdg-open runs as a separate process, so this polls for up to ten seconds; with expected
        ' 0 the loop exits at once and returns what is recorded right then.
        Dim deadline As Date = Now.AddSeconds(10)
        Do While File.ReadAllLines(openedLinks).Length < expected AndAlso Now < deadline
            Thread.Sleep(50)
        Loop
        Return File.ReadAllLines(openedLinks)
    End Function

    <Fact>
    Public Sub StartShowsHintThenTheConfiguredWindow()
        WithForm(
            Sub(window)
                ' Only the hint box from Form1_Load has appeared before any step runs.
                Assert.Equal({"提示"}, boxes)
                Dim status As ToolStripItemCollection = CType(window.Controls.Find("StatusStrip1", True).Single(), StatusStrip).Items
                Assert.Equal({"SQL Server 下载集合器", Date.Today.ToShortDateString(), "Designed By QQ：12345678"}, status.Cast(Of ToolStripItem)().Select(Function(item) item.Text))
                Assert.Equal(FormBorderStyle.FixedSingle, window.FormBorderStyle)
                Assert.False(window.MaximizeBox)
                Dim pages As TabControl = CType(window.Controls.Find("tbCtl1", True).Single(), TabControl)
                Assert.Equal(7, pages.TabCount)
                Assert.All(pages.TabPages.Cast(Of TabPage)(), Sub(page) Assert.Equal(SystemColors.Control, page.BackColor))
                Dim fromResources As Icon = CType(New System.ComponentModel.ComponentResourceManager(GetType(Form1)).GetObject("$this.Icon"), Icon)
                Dim expected As New MemoryStream(), shown As New MemoryStream()
                fromResources.Save(expected)
                window.Icon.Save(shown)
                Assert.Equal(expected.ToArray(), shown.ToArray())
            End Sub)
    End Sub

    <Fact>
    Public Sub LeftClickOpensDownloadLinkOnce()
        WithForm(
            Sub(window)
                ClickEntry(window, "LinkLabel3", MouseButtons.Left)
                ClickEntry(window, "LinkLabel2", MouseButtons.Left)
                ' Sorted because the two launched processes may write their links in either order.
                Assert.Equal({"ed2k://|file|sc_sql_2000a_ent.iso|476887040|1F224F6D9C757492E2388A55504E5266|/",
                              "http://download.microsoft.com/download/9/b/f/9bff6646-2cdb-4069-ada0-548be9cb9338/SQL2000-KB884525-SP4-x86-CHS.EXE"}, Opened(2).OrderBy(Function(link) link))
            End Sub)
        ' Left clicks on download entries add no box beyond the one shown at load.
        Assert.Equal({"提示"}, boxes)
    End Sub

    <Fact>
    Public Sub OtherButtonsCopyDownloadLink()
        WithForm(
            Sub(window)
                ClickEntry(window, "LinkLabel41", MouseButtons.Right)
                Assert.Equal("https://download.microsoft.com/download/7/3/A/73ACF85B-EBAE-4D2C-BB7B-76B8E3B66011/SqlLocalDB.msi", Clipboard.GetText())
                ' Clearing first proves that the middle click copies the link by itself rather
                ' than leaving the right click's text behind.
                Clipboard.Clear()
                ClickEntry(window, "LinkLabel41", MouseButtons.Middle)
                Assert.Equal("https://download.microsoft.com/download/7/3/A/73ACF85B-EBAE-4D2C-BB7B-76B8E3B66011/SqlLocalDB.msi", Clipboard.GetText())
            End Sub)
        ' One box at load plus one for each copy.
        Assert.Equal({"提示", "提示", "提示"}, boxes)
        Assert.Empty(Opened(0))
    End Sub

    <Fact>
    Public Sub LeftClickOnShareEntryCopiesCodeAndOpensLink()
        WithForm(
            Sub(window)
                ClickEntry(window, "LinkLabel33", MouseButtons.Left)
                ' A left click on a share entry puts the code on the clipboard and also opens the
                ' link.
                Assert.Equal("CODE2", Clipboard.GetText())
                Assert.Equal({"http://pan.baidu.com/s/example-sql70"}, Opened(1))
            End Sub)
        Assert.Equal({"提示", "提示"}, boxes)
    End Sub

    <Fact>
    Public Sub RightClickOnShareEntryCopiesLinkNotCode()
        WithForm(
            Sub(window)
                ClickEntry(window, "LinkLabel38", MouseButtons.Right)
                Assert.Equal("https://yunpan.cn/example-sql2008r2sp3", Clipboard.GetText())
            End Sub)
        Assert.Equal({"提示", "提示"}, boxes)
        Assert.Empty(Opened(0))
    End Sub

    <Fact>
    Public Sub FailedOpenShowsErrorAndFormGoesOn()
        WithForm(
            Sub(window)
                ' With PATH pointing at a folder that does not exist, xdg-open cannot be found, so
                ' Process.Start fails and the form must report the failure.
                Environment.SetEnvironmentVariable("PATH", Path.GetTempPath() & "no-such-folder")
                ClickEntry(window, "LinkLabel2", MouseButtons.Left)
                ClickEntry(window, "lnkLbl1", MouseButtons.Left)
                Assert.Empty(Opened(0))
                ' Restoring PATH shows that the form keeps handling clicks after a failure.
                Environment.SetEnvironmentVariable("PATH", stubs & Path.PathSeparator & searchPath)
                ClickEntry(window, "LinkLabel2", MouseButtons.Left)
                Assert.Equal({"ed2k://|file|sc_sql_2000a_ent.iso|476887040|1F224F6D9C757492E2388A55504E5266|/"}, Opened(1))
            End Sub)
        ' The sequence is the load hint, an error for each failed click, and then the hint from
        ' the successful retry.
        Assert.Equal({"提示", "错误", "提示", "错误"}, boxes)
    End Sub
End Class
