''' <summary>
''' A plain text editor window, where menu items, context-menu items and toolbar buttons that share
''' an action all route to the same private helper. For example, Undo is reached from
''' ToolStripButton1, MenuItem23 and MenuItem6. File contents move between disk and FullText.Text as
''' one whole string. Every file, colour and font change goes through a dialog, and anything but OK
''' leaves the current state untouched. The sel status label is rewritten each time the selection in
''' FullText changes.
''' </summary>
Public Class Form1
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        New1()
    End Sub
    ''' <summary>
    ''' Empties the editor without saving first, so any unsaved text is lost.
    ''' </summary>
    Private Sub New1()
        FullText.Clear()
    End Sub
    ''' <summary>
    ''' Reads the whole chosen file in one call and replaces all existing text with it. Cancelling
    ''' the dialog keeps the current text.
    ''' </summary>
    Private Sub Open()
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            FullText.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The False argument turns off appending, so an existing file is overwritten rather than
    ''' extended. The dialog is shown on every call because no previously used path is kept.
    ''' </summary>
    Private Sub Save()
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, FullText.Text, False)
        End If
    End Sub

    ''' <summary>
    ''' Undo and Redo operate on the history kept by FullText itself. Redo and SelectionChanged
    ''' belong to RichTextBox, not plain TextBox, so FullText must be a RichTextBox.
    ''' </summary>
    Private Sub Undo()
        FullText.Undo()
    End Sub

    Private Sub Redo()
        FullText.Redo()
    End Sub

    ''' <summary>
    ''' Cut, Copy and Paste go through the system clipboard and act on FullText's current selection
    ''' or caret position.
    ''' </summary>
    Private Sub Cut()
        FullText.Cut()
    End Sub

    Private Sub Copy()
        FullText.Copy()
    End Sub

    Private Sub Paste()
        FullText.Paste()
    End Sub

    Private Sub SelectAll()
        FullText.SelectAll()
    End Sub

    ''' <summary>
    ''' Each vbCrLf-joined line describes one top-level menu, so the message box shows one menu per
    ''' line.
    ''' </summary>
    Private Sub Help()
        MessageBox.Show("File: start a new text, open a text file, save the text to a file, or close DigitType." & vbCrLf &
                        "Edit: undo, redo, cut, copy, paste, select all, or change the preferences." & vbCrLf &
                        "Text: set the text colour, the font, or the background colour." & vbCrLf &
                        "Help: show this help, or the version of DigitType.", "DigitType Help")
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        Open()
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        Save()
    End Sub

    ''' <summary>
    ''' ToolStripButton1 and ToolStripButton2 are the toolbar's undo and redo buttons. They call the
    ''' same helpers as the Edit menu items further down.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Undo()

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Redo()

    End Sub

    Private Sub MenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem23.Click
        Undo()
    End Sub

    Private Sub MenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem24.Click
        Redo()
    End Sub

    Private Sub MenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem26.Click
        Cut()
    End Sub

    Private Sub MenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem27.Click
        Copy()
    End Sub

    Private Sub MenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem28.Click
        Paste()
    End Sub

    Private Sub MenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem31.Click
        SelectAll()
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Cut()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Copy()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Paste()
    End Sub

    Private Sub MenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem30.Click
        SelectAll()
    End Sub

    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Undo()
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Redo()
    End Sub

    Private Sub FullText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullText.TextChanged

    End Sub

    ''' <summary>
    ''' ContextMenu1 is attached on a mouse click and reassigned on each later click. Until FullText
    ''' has been clicked once, it carries no ContextMenu1.
    ''' </summary>
    Private Sub FullText_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles FullText.MouseClick
        FullText.ContextMenu = ContextMenu1
    End Sub

    ''' <summary>
    ''' Text colour and background colour both use ColorDialog1, which keeps its Color between
    ''' showings. Whichever colour was picked last is preselected next time, whether it was applied
    ''' to the text or the background.
    ''' </summary>
    Private Sub MenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem33.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            FullText.ForeColor = ColorDialog1.Color
        End If
    End Sub

    ''' <summary>
    ''' The chosen font replaces FullText.Font for the whole control, not just the selected text.
    ''' </summary>
    Private Sub MenuItem36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem36.Click
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            FullText.Font = FontDialog1.Font
        End If

    End Sub

    Private Sub MenuItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem39.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            FullText.BackColor = ColorDialog1.Color
        End If

    End Sub

    ''' <summary>
    ''' Show is non-modal, so this editor stays usable while Preferences is open. Preferences is
    ''' referred to through its default form instance, so repeated clicks show that same instance.
    ''' </summary>
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        Preferences.Show()
    End Sub

    ''' <summary>
    ''' The About window is opened non-modally, the same way from this menu item and from
    ''' ToolStripButton4.
    ''' </summary>
    Private Sub MenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem42.Click
        About_DigitType.Show()
    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        New1()
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        Open()
    End Sub

    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        Save()
    End Sub

    ''' <summary>
    ''' Closes this form, just as the window's own close button would.
    ''' </summary>
    Private Sub MenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem21.Click
        Me.Close()
    End Sub

    Private Sub CutToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripButton.Click
        Cut()
    End Sub

    Private Sub CopyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton.Click
        Copy()
    End Sub

    Private Sub PasteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripButton.Click
        Paste()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        About_DigitType.Show()
    End Sub

    Private Sub MenuItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem41.Click
        Help()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Help()
    End Sub

    Private Sub StatusBar1_PanelClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.StatusBarPanelClickEventArgs) Handles StatusBar1.PanelClick

    End Sub

    ''' <summary>
    ''' Fires on every caret move as well as every selection change. Selecting "hello" shows
    ''' "Selected Length: 5", and a bare caret shows "Selected Length: 0".
    ''' </summary>
    Private Sub FullText_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FullText.SelectionChanged
        sel.Text = "Selected Length: " & FullText.SelectionLength

    End Sub
End Class
