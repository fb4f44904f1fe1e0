''' <summary>
''' Drives the program's main form as a user would. All form tests stay in this one class so that
''' xunit runs them one after another.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ' Offsets of the two flags, as the form reads and writes them.
    Private Const TeamsOffset As Integer = 2696
    Private Const PlayerOffset As Integer = 33168

    Private ReadOnly path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".bin")
    Private original As Byte()
    Private dialogSeen As String

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(path)
    End Sub

    ''' <summary>
    ''' Starts a timer that waits for a modal dialog holding a button with the given text, fills
    ''' its file-name box with fileName if one is given, notes the dialog's type name and presses
    ''' the button.
    ''' </summary>
    Private Sub PressWhenUp(ByVal buttonText As String, Optional ByVal fileName As String = Nothing)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    Dim button = Descendants(Of Button)(dialog).FirstOrDefault(Function(b) b.Text = buttonText)
                    If dialog.Modal AndAlso button IsNot Nothing Then
                        timer.Stop()
                        If fileName IsNot Nothing Then
                            Descendants(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                        End If
                        dialogSeen = dialog.GetType().Name
                        button.PerformClick()
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Private Shared Function Descendants(Of T As Control)(ByVal parent As Control) As IEnumerable(Of T)
        Dim children = parent.Controls.Cast(Of Control)()
        Return children.OfType(Of T)().Concat(children.SelectMany(Function(c) Descendants(Of T)(c)))
    End Function

    ''' <summary>
    ''' Writes a 40,000-byte option file with the two flags, shows the main form and opens the
    ''' file through its Open button and dialog.
    ''' </summary>
    Private Function OpenOptionFile(ByVal teams As Byte, ByVal player As Byte) As Global.classic.classic
        original = Enumerable.Range(0, 40000).Select(Function(i) CByte((i * 7 + 3) Mod 256)).ToArray()
        original(TeamsOffset) = teams
        original(PlayerOffset) = player
        File.WriteAllBytes(path, original)
        Dim form As New Global.classic.classic
        form.Show()
        PressWhenUp("Open", path)
        form.ButtonOpen.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub Start_OnlyOpenIsEnabled()
        Dim form As New Global.classic.classic
        form.Show()
        Assert.True(form.ButtonOpen.Enabled)
        Assert.False(form.ButtonSave.Enabled)
        Assert.False(form.ComboBoxClassicTeams.Enabled)
        Assert.False(form.ComboBoxClassicPlayer.Enabled)
        form.Close()
    End Sub

    <Fact>
    Public Sub OpenUnlockedFile_ShowsYes_AndSavingNoWritesFlagsAndChecksum()
        Dim form = OpenOptionFile(1, 255)
        Assert.Equal("Unlock - YES", form.ComboBoxClassicTeams.Text)
        Assert.Equal("Unlock - YES", form.ComboBoxClassicPlayer.Text)
        Assert.True(form.ButtonSave.Enabled)
        Assert.True(form.ComboBoxClassicTeams.Enabled)
        Assert.True(form.ComboBoxClassicPlayer.Enabled)
        Assert.False(form.ButtonOpen.Enabled)

        form.ComboBoxClassicTeams.SelectedIndex = 1
        form.ComboBoxClassicPlayer.SelectedIndex = 1
        PressWhenUp("OK")
        form.ButtonSave.PerformClick()

        Dim expected = CType(original.Clone(), Byte())
        Array.Clear(expected, TeamsOffset, 7)
        Array.Clear(expected, PlayerOffset, 40)
        ' CRC-32 of offset 384 to the end with 392 to 395 zeroed, worked out beforehand with
        ' Python's zlib.crc32: A796E218, stored low byte first.
        Array.Copy(New Byte() {&H18, &HE2, &H96, &HA7}, 0, expected, 392, 4)
        Assert.Equal(expected, File.ReadAllBytes(path))
        Assert.False(File.Exists("checksum.tmp"))
        form.Close()
    End Sub

    <Fact>
    Public Sub OpenLockedFile_ShowsNo_AndSavingYesWritesUnlockValues()
        Dim form = OpenOptionFile(0, 0)
        Assert.Equal("Unlock - NO", form.ComboBoxClassicTeams.Text)
        Assert.Equal("Unlock - NO", form.ComboBoxClassicPlayer.Text)

        form.ComboBoxClassicTeams.SelectedIndex = 0
        form.ComboBoxClassicPlayer.SelectedIndex = 0
        PressWhenUp("OK")
        form.ButtonSave.PerformClick()

        Dim saved = File.ReadAllBytes(path)
        Assert.All(saved.Skip(TeamsOffset).Take(7), Sub(b) Assert.Equal(CByte(1), b))
        Assert.All(saved.Skip(PlayerOffset).Take(40), Sub(b) Assert.Equal(CByte(255), b))
        form.Close()
    End Sub

    <Fact>
    Public Sub Menus_AboutShowsDialog_AndCloseClosesWindow()
        Dim form As New Global.classic.classic
        form.Show()
        PressWhenUp("OK")
        form.AboutToolStripMenuItem.PerformClick()
        Assert.Equal("about", dialogSeen)

        form.CloseToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
