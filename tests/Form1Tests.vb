Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test drives a shown Form1 through its toolbar buttons, as the program does.</summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own folder under the temp path, named with a fresh GUID, so
    ''' files from different tests cannot collide. Dispose deletes the folder recursively.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "MultiNoteTests" & Guid.NewGuid().ToString("N"))
    Private ReadOnly f As Form1

    ''' <summary>
    ''' FirstUsage is cleared before Form1 is built because StartupShowsOnTheFirstUseOnly shows
    ''' that, while it is set, showing a Form1 also opens a Startup window. Tests run one at a time
    ''' because they share Application.OpenForms and the saved settings.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(folder)
        Global.MultiNote.My.MySettings.Default.FirstUsage = False
        f = New Form1
        f.Show()
    End Sub

    ''' <summary>
    ''' The open forms are copied to a list before any is closed, because closing a form changes
    ''' OpenForms. This catches dialogs, extra Form1 windows and About or Startup windows that a
    ''' test leaves behind.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each other In Application.OpenForms.Cast(Of Form)().ToList()
            other.Close()
        Next
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Any earlier file with the same name inside the test folder is overwritten.
    ''' </summary>
    Private Function NewFile(name As String, text As String) As String
        Dim fileName = Path.Combine(folder, name)
        File.WriteAllText(fileName, text)
        Return fileName
    End Function

    <Fact>
    Public Sub OpensWithTenTextPagesAndTheTwoViewerTabs()
        ' The order is ten text pages, then PDF, then Visio. Later tests rely on it: indices 0 to
        ' 9 are text pages, 10 is PDF and 11 is Visio.
        Dim names = f.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray()
        Assert.Equal({"Page 1", "Page 2", "Page 3", "Page 4", "Page 5", "Page 6", "Page 7", "Page 8", "Page 9", "Page 10", "PDF", "Visio"}, names)
        Assert.Equal("MultiPad", f.Text)
        Assert.NotNull(f.ToolStripButton16.Image)
    End Sub

    <Fact>
    Public Sub RelabelRenamesOnlyTheSelectedPageAndRefusesAnEmptyTitle()
        ' Index 3 is TabPage4. The first click types "Ideas" into the input box. The second types
        ' "" into it, and the last "" accepts the warning that follows. Seen therefore records two
        ' input box titles and then the message text.
        f.TabControl1.SelectedIndex = 3
        Using answers As New DialogAnswers("Ideas", "", "")
            f.ToolStripButton9.PerformClick()
            f.ToolStripButton9.PerformClick()
            Assert.Equal({"MultiPad", "MultiPad", "No title entered"}, answers.Seen)
        End Using
        Assert.Equal("Ideas", f.TabPage4.Text)
        Assert.Equal("Page 3", f.TabPage3.Text)
    End Sub

    <Fact>
    Public Sub UndoCutCopyAndPasteActOnTheSelectedPage()
        ' On index 2, copying chars 0 to 5 ("alpha ") and pasting at caret 10 gives "alpha
        ' betaalpha ". Cutting the first six chars leaves "betaalpha ", and undo restores the
        ' pasted text.
        f.TabControl1.SelectedIndex = 2
        f.TextBox3.Text = "alpha beta"
        f.TextBox3.Select(0, 6)
        f.ToolStripButton6.PerformClick()
        f.TextBox3.Select(10, 0)
        f.ToolStripButton7.PerformClick()
        Assert.Equal("alpha betaalpha ", f.TextBox3.Text)
        f.TextBox3.Select(0, 6)
        f.ToolStripButton3.PerformClick()
        Assert.Equal("betaalpha ", f.TextBox3.Text)
        f.ToolStripButton2.PerformClick()
        Assert.Equal("alpha betaalpha ", f.TextBox3.Text)
        ' The first page was not selected, so its box must stay untouched.
        Assert.Equal("", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheSelectedPage()
        f.TabControl1.SelectedIndex = 1
        f.TextBox2.Text = "some notes"
        f.ToolStripButton10.PerformClick()
        Assert.Equal("", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub DatePutsTodayOnALineAboveTheText()
        ' DateString is the current date as text. The expected Lines are that date followed by the
        ' old text, so a line break must follow the inserted date.
        f.TabControl1.SelectedIndex = 9
        f.TextBox10.Text = "notes"
        f.ToolStripButton14.PerformClick()
        Assert.Equal({DateString, "notes"}, f.TextBox10.Lines)
    End Sub

    <Fact>
    Public Sub OpenReadsTheChosenFileIntoTheSelectedPage()
        ' The file ends in .md while the dialog shows text files. The test expects the typed full
        ' path to be opened anyway, and Seen holds the file-type entry shown.
        Dim fileName = NewFile("b.md", "read me")
        f.TabControl1.SelectedIndex = 4
        Using answers As New DialogAnswers(fileName)
            f.ToolStripButton11.PerformClick()
            Assert.Equal({"Text files (*.txt)"}, answers.Seen)
        End Using
        Assert.Equal("read me", f.TextBox5.Text)
    End Sub

    <Fact>
    Public Sub SaveWritesTheSelectedPage()
        ' The two extra "" answers accept any message boxes that follow the save dialog. Only the
        ' last one must be the confirmation.
        Dim fileName = Path.Combine(folder, "page.txt")
        f.TabControl1.SelectedIndex = 6
        f.TextBox7.Text = "seventh"
        Using answers As New DialogAnswers(fileName, "", "")
            f.ToolStripButton12.PerformClick()
            Assert.Equal("File saved", answers.Seen.Last())
        End Using
        Assert.Equal("seventh", File.ReadAllText(fileName))
    End Sub

    <Fact>
    Public Sub SaveAllWritesTenNumberedFiles()
        ' Save All appends each page number to the chosen name, giving notes.txt1 through
        ' notes.txt10. The count of ten shows that empty pages are written too and that no plain
        ' notes.txt is written.
        Dim fileName = Path.Combine(folder, "notes.txt")
        f.TextBox1.Text = "first"
        f.TextBox10.Text = "tenth"
        Using answers As New DialogAnswers(fileName, "", "")
            f.ToolStripButton13.PerformClick()
            Assert.Equal("All tab pages saved", answers.Seen.Last())
        End Using
        Assert.Equal("first", File.ReadAllText(fileName & "1"))
        Assert.Equal("tenth", File.ReadAllText(fileName & "10"))
        Assert.Equal(10, Directory.GetFiles(folder).Length)
    End Sub

    <Fact>
    Public Sub ViewerTabsDisableEditingAndOnlyVisioShowsItsButton()
        ' These are the undo, cut, copy, paste, clear, save and date buttons. ToolStripButton4
        ' opens Visio files and is visible only while index 11 is selected.
        Dim editing = {f.ToolStripButton2, f.ToolStripButton3, f.ToolStripButton6, f.ToolStripButton7, f.ToolStripButton10, f.ToolStripButton12, f.ToolStripButton14}
        Assert.False(f.ToolStripButton4.Visible)
        f.TabControl1.SelectedIndex = 10
        Assert.All(editing, Sub(b) Assert.False(b.Enabled))
        Assert.False(f.ToolStripButton4.Visible)
        f.TabControl1.SelectedIndex = 11
        Assert.All(editing, Sub(b) Assert.False(b.Enabled))
        Assert.True(f.ToolStripButton4.Visible)
        f.TabControl1.SelectedIndex = 0
        Assert.All(editing, Sub(b) Assert.True(b.Enabled))
        Assert.False(f.ToolStripButton4.Visible)
    End Sub

    <Fact>
    Public Sub OpenPdfShowsTheChosenFileOnThePdfTabAndCancelLoadsNothing()
        ' The first answer is Nothing, so the first PDF dialog is cancelled. The PDF tab is still
        ' expected to be selected, and the control's Text stays empty because it only shows a file
        ' name it was given.
        Dim fileName = NewFile("manual.pdf", "%PDF-1.4")
        Using answers As New DialogAnswers(Nothing, fileName)
            f.ToolStripButton15.PerformClick()
            Assert.Same(f.TabPage11, f.TabControl1.SelectedTab)
            Assert.Equal("", f.AxAcroPDF1.Text)
            f.ToolStripButton15.PerformClick()
            Assert.Equal({"PDF files (*.pdf)", "PDF files (*.pdf)"}, answers.Seen)
        End Using
        Assert.Equal(fileName, f.AxAcroPDF1.Text)
    End Sub

    <Fact>
    Public Sub OpenVisioShowsTheChosenFileOnTheVisioTab()
        ' The Visio tab is selected first, since that is the only state in which its open button
        ' is visible.
        Dim fileName = NewFile("plan.vsd", "vsd")
        f.TabControl1.SelectedIndex = 11
        Using answers As New DialogAnswers(fileName)
            f.ToolStripButton4.PerformClick()
            Assert.Equal({"VSD files (*.vsd)"}, answers.Seen)
        End Using
        Assert.Same(f.TabPage12, f.TabControl1.SelectedTab)
        Assert.Equal(fileName, f.AxViewer1.Text)
    End Sub

    <Fact>
    Public Sub NewWindowHasPagesOfItsOwn()
        f.TextBox1.Text = "mine"
        f.ToolStripButton8.PerformClick()
        ' Each window must own separate page boxes, so text typed in one never appears in the
        ' other.
        Dim second = Application.OpenForms.OfType(Of Form1)().Single(Function(w) w IsNot f)
        Assert.Equal("", second.TextBox1.Text)
        second.TextBox1.Text = "theirs"
        Assert.Equal("mine", f.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        ' Closing a form shown without ShowDialog disposes it, so IsDisposed confirms the window
        ' really closed.
        f.ToolStripButton16.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsNameAndVersion()
        ' PerformClick returns while the About box stays open, so the box must be shown without
        ' blocking, and no dialog answers are needed.
        f.ToolStripButton1.PerformClick()
        Dim about = Application.OpenForms.OfType(Of AboutBox1)().Single()
        Dim info = Global.MultiNote.My.Application.Info
        Assert.Equal(info.Title, about.LabelProductName.Text)
        ' Contains is used because the label prefixes "Version ".
        Assert.Contains(info.Version.ToString(), about.LabelVersion.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub StartupShowsOnTheFirstUseOnly()
        ' This persists FirstUsage, so the next Form1 opens Startup. Clicking OK closes Startup,
        ' which clears and saves the flag. Reload then reads the stored value back.
        Dim settings = Global.MultiNote.My.MySettings.Default
        settings.FirstUsage = True
        settings.Save()
        Dim first As New Form1
        first.Show()
        Dim welcome = Application.OpenForms.OfType(Of Startup)().Single()
        ' Form1 must become visible alongside Startup, so Startup cannot block the main window
        ' from showing.
        Assert.True(first.Visible)
        welcome.OK_Button.PerformClick()
        settings.Reload()
        Assert.False(settings.FirstUsage)
        Dim again As New Form1
        again.Show()
        Assert.Empty(Application.OpenForms.OfType(Of Startup)())
    End Sub

End Class
