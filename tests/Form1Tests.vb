<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each job through the main window as the program joins it: My.Forms' Form1, clicked where a user
''' clicks (menu item, context item or toolbar button).
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The tests drive the same My.Forms default window the program uses. The assembly attribute
    ''' runs them one at a time, because they share this window and the clipboard.
    ''' </summary>
    Private ReadOnly Main As DigitType.Form1 = DigitType.My.Forms.Form1
    Private ReadOnly ChosenFile As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")

    ''' <summary>
    ''' xUnit builds a new class instance for every test. Dispose has disposed the previous window,
    ''' so My.Forms hands each test a fresh one, shown here.
    ''' </summary>
    Public Sub New()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a snapshot first, because disposing a form removes it from
        ' Application.OpenForms. This also disposes any About or Preferences window that a test
        ' left open.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        IO.File.Delete(ChosenFile)
    End Sub

    <Fact>
    Public Sub NewClearsTheText()
        ' Each entry point runs in turn on the same window. The text is reset before each one, so
        ' the second entry cannot pass on what the first one left.
        For Each entry As Action In New Action() {AddressOf Main.NewToolStripButton.PerformClick, AddressOf Main.MenuItem17.PerformClick}
            Main.FullText.Text = "draft"
            entry()
            Assert.Equal("", Main.FullText.Text)
        Next
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenFileAndCancelKeepsTheText()
        IO.File.WriteAllText(ChosenFile, "from the file")
        ' Presetting FileName means that accepting the dialog loads exactly ChosenFile.
        Main.OpenFileDialog1.FileName = ChosenFile
        For Each entry As Action In New Action() {AddressOf Main.OpenToolStripButton.PerformClick, AddressOf Main.MenuItem18.PerformClick}
            Main.FullText.Text = "before"
            ' Answer must be armed before the click, because the click blocks inside the dialog
            ' until the timer closes it. Cancelling must leave "before" untouched.
            Answer(False)
            entry()
            Assert.Equal("before", Main.FullText.Text)
            Answer(True)
            entry()
            Assert.Equal("from the file", Main.FullText.Text)
        Next
    End Sub

    <Fact>
    Public Sub SaveOverwritesTheChosenFile()
        Main.SaveFileDialog1.FileName = ChosenFile
        For Each entry As Action In New Action() {AddressOf Main.SaveToolStripButton.PerformClick, AddressOf Main.MenuItem19.PerformClick}
            ' A longer old text shows that Save replaces the whole file. Writing only over its
            ' start would leave "typed" followed by the rest of the older text.
            IO.File.WriteAllText(ChosenFile, "an older and longer text")
            Main.FullText.Text = "typed"
            ' The seen callback runs when the file dialog is found and arms a second Answer. That
            ' second Answer accepts the overwrite prompt raised because ChosenFile already exists.
            Answer(True, Sub() Answer(True)) ' the file dialog, then its prompt to overwrite
            entry()
            Assert.Equal("typed", IO.File.ReadAllText(ChosenFile))
        Next
    End Sub

    <Fact>
    Public Sub UndoAndRedoFromToolbarEditMenuAndContextMenu()
        ' Each row holds an undo action and then a redo action.
        Dim pairs As Action()() = {
            New Action() {AddressOf Main.ToolStripButton1.PerformClick, AddressOf Main.ToolStripButton2.PerformClick},
            New Action() {AddressOf Main.MenuItem23.PerformClick, AddressOf Main.MenuItem24.PerformClick},
            New Action() {AddressOf Main.MenuItem6.PerformClick, AddressOf Main.MenuItem7.PerformClick}}
        ' SelectedText goes through the control's undo buffer, unlike Text. Undo can then empty
        ' the box and redo restore "typed", row after row.
        Main.FullText.SelectedText = "typed"
        For Each pair In pairs
            pair(0)()
            Assert.Equal("", Main.FullText.Text)
            pair(1)()
            Assert.Equal("typed", Main.FullText.Text)
        Next
    End Sub

    <Fact>
    Public Sub CutCopyAndPasteFromEditMenuContextMenuAndToolbar()
        Dim sets As Action()() = {
            New Action() {AddressOf Main.MenuItem26.PerformClick, AddressOf Main.MenuItem27.PerformClick, AddressOf Main.MenuItem28.PerformClick},
            New Action() {AddressOf Main.MenuItem1.PerformClick, AddressOf Main.MenuItem2.PerformClick, AddressOf Main.MenuItem3.PerformClick},
            New Action() {AddressOf Main.CutToolStripButton.PerformClick, AddressOf Main.CopyToolStripButton.PerformClick, AddressOf Main.PasteToolStripButton.PerformClick}}
        For Each entry In sets
            Main.FullText.Text = "one two"
            ' Select(0, 4) marks "one " with its space, so cutting leaves "two" and puts "one " on
            ' the clipboard.
            Main.FullText.Select(0, 4)
            entry(0)()
            Assert.Equal("two", Main.FullText.Text)
            Assert.Equal("one ", Clipboard.GetText())
            Main.FullText.SelectAll()
            entry(1)()
            Assert.Equal("two", Clipboard.GetText())
            Clipboard.SetText("pasted ")
            ' With the caret at 0, paste inserts at the start: "pasted " plus "two" gives "pasted
            ' two".
            Main.FullText.Select(0, 0)
            entry(2)()
            Assert.Equal("pasted two", Main.FullText.Text)
        Next
    End Sub

    <Fact>
    Public Sub SelectAllShowsTheSelectedLengthInTheStatusBar()
        For Each entry As Action In New Action() {AddressOf Main.MenuItem31.PerformClick, AddressOf Main.MenuItem30.PerformClick}
            Main.FullText.Text = "Hello"
            ' The selection is collapsed first, so a length of 5 can only come from the click.
            Main.FullText.Select(0, 0)
            entry()
            Assert.Equal(5, Main.FullText.SelectionLength)
            Assert.Equal("Selected Length: 5", Main.sel.Text)
        Next
    End Sub

    <Fact>
    Public Sub TextMenuAppliesTheDialogsChoice()
        ' The dialog's own value is preset and then accepted. Colors are compared by ToArgb,
        ' because Color equality also compares names.
        Main.ColorDialog1.Color = Color.Red
        Answer(True)
        Main.MenuItem33.PerformClick()
        Assert.Equal(Color.Red.ToArgb(), Main.FullText.ForeColor.ToArgb())

        Main.ColorDialog1.Color = Color.Blue
        Answer(True)
        Main.MenuItem39.PerformClick()
        Assert.Equal(Color.Blue.ToArgb(), Main.FullText.BackColor.ToArgb())

        Main.FontDialog1.Font = New Font(FontFamily.GenericSansSerif, 14)
        Answer(True)
        Main.MenuItem36.PerformClick()
        Assert.Equal(14, Main.FullText.Font.Size)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblysNameAndVersion()
        Dim assembly = GetType(DigitType.Form1).Assembly.GetName()
        For Each entry As Action In New Action() {AddressOf Main.MenuItem42.PerformClick, AddressOf Main.ToolStripButton4.PerformClick}
            entry()
            ' entry() returns with no Answer armed, so the About window is open without blocking.
            Dim about = DigitType.My.Forms.About_DigitType
            Assert.True(about.Visible)
            Assert.Equal(assembly.Name & " " & assembly.Version.ToString(), about.NameVersion.Text)
            ' Closing disposes the window, so the second round gets a fresh instance from
            ' My.Forms.
            about.OKButton.PerformClick()
            Assert.True(about.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub PreferencesSwitchesWordWrap()
        Main.MenuItem15.PerformClick()
        Dim preferences = DigitType.My.Forms.Preferences
        Assert.True(preferences.WordWrapCheckBox.Checked)
        preferences.WordWrapCheckBox.Checked = False
        Assert.False(Main.FullText.WordWrap)
        preferences.WordWrapCheckBox.Checked = True
        Assert.True(Main.FullText.WordWrap)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpMessage()
        For Each entry As Action In New Action() {AddressOf Main.MenuItem41.PerformClick, AddressOf Main.ToolStripButton3.PerformClick}
            ' The caption is captured through seen before the message is accepted. If no modal
            ' form appears, caption stays Nothing and the assert fails.
            Dim caption As String = Nothing
            Answer(True, Sub(dialog) caption = dialog.Text)
            entry()
            Assert.Equal("DigitType Help", caption)
        Next
    End Sub

    <Fact>
    Public Sub CloseClosesTheMainWindow()
        Main.MenuItem21.PerformClick()
        Assert.True(Main.IsDisposed)
    End Sub

    <Fact>
    Public Sub TheProgramStartsAndStaysUpUntilEnded()
        Using program = Process.Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DigitType.exe") & """")
            ' False means the program was still running after five seconds, so it did not end on
            ' start. Kill ends it and Using releases the Process.
            Assert.False(program.WaitForExit(5000))
            program.Kill()
        End Using
    End Sub
End Class
