Imports System.ComponentModel
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh form, since xUnit builds a new instance of this class for each Fact
    ''' and calls Dispose after it.
    ''' </summary>
    Private ReadOnly form As New vEcrypto

    Public Sub New()
        ' The form is shown so that its controls are created and can take focus and clicks.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub EncodeToTextShiftsEachCharacterBySeven()
        ' With the input box empty, Encode only shows a modal message, which MessageText closes
        ' before returning its text.
        Assert.Equal("'Input Text' box must not be empty.", MessageText(Sub() form.cmd_Encode.PerformClick()))
        form.txt_input.Text = "Hi!"
        form.cmd_Encode.PerformClick()
        ' Each character moves up seven code points: H 72 becomes O 79, i 105 becomes p 112, and !
        ' 33 becomes ( 40.
        Assert.Equal("Op(", form.txt_encoded.Text)
        Assert.StartsWith("Encoded successfully at ", form.status.Text)
        Assert.True(form.status.Visible)
    End Sub

    <Fact>
    Public Sub DecodeTextShiftsEachCharacterBack()
        form.tab_EncDec.SelectedIndex = 1
        ' The Decode button checks its own box, not the one filled in the encode test.
        Assert.Equal("'Encoded Text' box must not be empty.", MessageText(Sub() form.cmd_Decode.PerformClick()))
        form.txt_EncodedText.Text = "Op("
        form.cmd_Decode.PerformClick()
        ' Shifting O, p and ( back by seven gives Hi! again.
        Assert.Equal("Hi!", form.txt_DecodedText.Text)
        Assert.StartsWith("Encoded Message Decoded successfully at ", form.status.Text)
    End Sub

    ' Encode to File of "a secret" into target, as chosen in the save dialog; returns the message shown
    Private Function EncodeToFile(target As String, password As String) As String
        form.txt_input.Text = "a secret"
        form.chk_efile.Checked = True
        form.txt_epasword.Text = password
        ' FileName is set before OnFileOk is raised, so the form's handler sees the path as if the
        ' user had picked it, and no dialog ever appears.
        form.SaveFileDialog1.FileName = target
        Raise(form.SaveFileDialog1, "OnFileOk", New CancelEventArgs)
        ' Encoding to a file ends with a modal message, so the click must run inside MessageText
        ' or the test would block.
        Return MessageText(Sub() form.cmd_Encode.PerformClick())
    End Function

    <Fact>
    Public Sub FileEncodedWithLongPasswordDecodesWithTheSamePassword()
        Dim target As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Assert.Equal("Message Encoded within the file Successfully", EncodeToFile(target, "twelve chars"))
        ' The output goes to the target with .vCrypt appended, not to the chosen name itself.
        Assert.False(File.Exists(target))

        form.tab_EncDec.SelectedIndex = 1
        form.chk_DecodeFile.Checked = True
        ' This password has eight characters, so it passes the length check but is the wrong
        ' password, and decoding must fail.
        form.txt_dpasword.Text = "abcdefgh"
        form.OpenFileDialog1.FileName = target & ".vCrypt"
        Raise(form.OpenFileDialog1, "OnFileOk", New CancelEventArgs)
        Assert.StartsWith("The file could not be decoded: ", MessageText(Sub() form.cmd_Decode.PerformClick()))
        form.txt_dpasword.Text = "twelve chars"
        ' This is the same chosen file with the matching twelve-character password, and it runs
        ' outside MessageText because success shows no modal box.
        form.cmd_Decode.PerformClick()
        ' TrimEnd drops any trailing whitespace left after the decoded text.
        Assert.Equal("a secret", form.txt_DecodedText.Text.TrimEnd())
        File.Delete(target & ".vCrypt")
    End Sub

    <Fact>
    Public Sub ShortPasswordOrNoChosenFileIsRefusedOnBothTabs()
        form.tab_EncDec.SelectedIndex = 1
        form.chk_DecodeFile.Checked = True
        form.txt_dpasword.Text = "seven77"
        ' Seven characters are refused before any file is checked.
        Assert.Equal("Password must be of more than 8 characters", MessageText(Sub() form.cmd_Decode.PerformClick()))
        form.txt_dpasword.Text = "eight888"
        ' Eight characters pass the length check, so the missing file is reported next.
        Assert.Equal("Select an encrypted file first.", MessageText(Sub() form.cmd_Decode.PerformClick()))

        ' A file chosen to decode is no target for Encode to File
        Dim chosen As String = Path.GetTempFileName()
        ' An existing temp file is chosen for decoding through the Open dialog.
        form.OpenFileDialog1.FileName = chosen
        Raise(form.OpenFileDialog1, "OnFileOk", New CancelEventArgs)
        form.tab_EncDec.SelectedIndex = 0
        form.txt_input.Text = "a secret"
        form.chk_efile.Checked = True
        form.txt_epasword.Text = "eight888"
        ' On the encode tab, a file opened for decoding does not count as a save target, so
        ' encoding is refused.
        Assert.Equal("Select an output target first.", MessageText(Sub() form.cmd_Encode.PerformClick()))
        ' The refused encode left the chosen file untouched.
        Assert.True(File.Exists(chosen))
        File.Delete(chosen)

        Dim target As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' Here the length check fires after a save target has been chosen, and its wording differs
        ' from the decode tab's.
        Assert.Equal("Password must be at least 8 characters", EncodeToFile(target, "seven77"))
        Assert.False(File.Exists(target & ".vCrypt"))
    End Sub

    <Fact>
    Public Sub FileCheckBoxesEnableAndDisablePasswordAndBrowse()
        form.chk_efile.Checked = True
        ' Ticking the file box enables the password box and the Browse button.
        Assert.True(form.txt_epasword.Enabled AndAlso form.cmd_ebrowse.Enabled)
        form.chk_efile.Checked = False
        ' Unticking it disables the path box as well.
        Assert.False(form.txt_epasword.Enabled OrElse form.cmd_ebrowse.Enabled OrElse form.txt_epath.Enabled)
        form.chk_DecodeFile.Checked = True
        Assert.True(form.txt_dpasword.Enabled AndAlso form.cmd_DBrowse.Enabled)
        form.chk_DecodeFile.Checked = False
        Assert.False(form.txt_dpasword.Enabled OrElse form.cmd_DBrowse.Enabled OrElse form.txt_dpath.Enabled)
    End Sub

    <Fact>
    Public Sub ClearLinksEmptyTheirBoxes()
        Dim boxes As New Dictionary(Of LinkLabel, TextBox) From {
            {form.lnk_clearEncode, form.txt_input}, {form.lnk_clearDecode, form.txt_encoded},
            {form.lnk_clearEtext, form.txt_EncodedText}, {form.lnk_clearDtext, form.txt_DecodedText}}
        For Each pair In boxes
            pair.Value.Text = "text"
            ' The click is raised with no link object, and the paired box must then be empty.
            Raise(pair.Key, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.Equal("", pair.Value.Text)
        Next
    End Sub

    <Fact>
    Public Sub AltShortcutsFocusEncodeAndDecode()
        ' Alt+E is raised on the form itself as a single combined key value.
        Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.E))
        Assert.Same(form.cmd_Encode, form.ActiveControl)
        ' The second tab must be showing, or the Decode button on it could not take focus.
        form.tab_EncDec.SelectedIndex = 1
        Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Alt Or Keys.D))
        Assert.Same(form.cmd_Decode, form.ActiveControl)
    End Sub

    <Fact>
    Public Sub DashLabelMinimizes()
        ' Without a window manager under Xvfb a shown window can't be minimized, so a form not yet shown takes the click
        Using hidden As New vEcrypto
            Raise(hidden.Label2, "OnClick", EventArgs.Empty)
            Assert.Equal(FormWindowState.Minimized, hidden.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub HelpAndAboutOpenTheirDialogs()
        ' CloseDialog closes the modal help dialog the click opened and returns it, so its text
        ' can still be read.
        Dim shownHelp As help = CloseDialog(Sub() form.ToolStripLabel1.PerformClick())
        Assert.Contains("Alt+E moves to the Encode button", shownHelp.txt_help.Text)
        Dim shownAbout As AboutBox = CloseDialog(Sub() form.ToolStripLabel2.PerformClick())
        ' The title and version come from the assembly info that AboutBox_Load reads.
        Assert.Equal("vEncrypto", shownAbout.lbl_title.Text)
        Assert.StartsWith("Version 1.0.0", shownAbout.lbl_version.Text)
    End Sub
End Class
