' A form that reads and writes two unlock settings in a binary option file. Opening a file reads
' one byte at offset 2696 and one at 33168 into text boxes, which stay in step with yes/no combo
' boxes. Saving writes the team value into 7 bytes from 2696 and the player value into 40 bytes
' from 33168. It then recomputes a CRC32 over the file from offset 384 and stores it at offset
' 392. Saving stays disabled until a file has been opened, so the path and values are always
' filled first.
Imports System.IO
Imports PesComplete
Public Class classic

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        about.ShowDialog()
    End Sub

    Private Sub ReadmeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadmeToolStripMenuItem.Click
        Process.Start(Application.StartupPath & "\docs\Readme.txt")
    End Sub

    Private Sub PesonlinedeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PesonlinedeToolStripMenuItem.Click
        Process.Start("http://www.pes-online.de/board/") 'Damit könnt ihr auch Links öffnen!
    End Sub

    Private Sub ModdingwaycomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModdingwaycomToolStripMenuItem.Click
        Process.Start("http://www.moddingway.com")
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim fs, fs2 As FileStream
        Dim Input() As Byte
        Dim ziel, Ziel2 As Integer
        Dim Output() As Byte
        ' The file is opened in place, so its length stays unchanged and only the patched bytes
        ' differ.
        Dim bw As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
        Dim loopI, loopY As Integer

        For loopI = 0 To 6
            bw.BaseStream.Position = 2696 + loopI
            ' The text is converted implicitly to Byte, so it must be a whole number from 0 to 255
            ' or the conversion throws.
            Dim Classic_Teams As Byte = TextBoxClassicTeams.Text
            bw.Write(Classic_Teams)
        Next

        For loopY = 0 To 39
            bw.BaseStream.Position = 33168 + loopY
            Dim Classic_Player As Byte = TextBoxClassicPlayer.Text
            bw.Write(Classic_Player)
        Next

        bw.Close()

        ' The file is read back whole after the writer closes, so the checksum covers the newly
        ' written bytes.
        Input = My.Computer.FileSystem.ReadAllBytes(TextBoxPfad.Text)

        Dim myCRC32 As New CRC32
        Dim strHash As String

        ziel = 0

        ' The temp file is named relative to the current directory and holds the file from offset
        ' 384 onward.
        fs2 = New FileStream("checksum.tmp", FileMode.Create)
        fs2.Write(Input, 384, Input.Length - 384)
        fs2.Close()
        Dim i As Integer
        Output = My.Computer.FileSystem.ReadAllBytes("checksum.tmp")

        ' Temp bytes 8 to 11 are file bytes 392 to 395, the checksum slot itself. They are zeroed
        ' so the stored old checksum does not feed into the new one.
        For i = 8 To 11
            Output(i) = 0
        Next

        fs2 = New FileStream("checksum.tmp", FileMode.Open)
        fs2.Write(Output, 0, Output.Length)
        fs2.Close()

        fs = New FileStream("checksum.tmp", FileMode.Open, FileAccess.Read, FileShare.Read, 8192)
        ziel = myCRC32.GetCrc32(fs)
        fs.Close()

        ' Eight uppercase hex digits, zero-padded, so the loop below always yields exactly four
        ' bytes.
        strHash = String.Format("{0:X8}", ziel)

        Dim tmpOUT As String = ""
        Dim laenge As Integer
        laenge = Len(strHash) - 2
        Ziel2 = 392

        ' Digit pairs are taken from the end of the string, so the bytes are stored low byte
        ' first. For "1A2B3C4D", laenge runs 6, 4, 2, 0 and offsets 392 to 395 get 4D, 3C, 2B, 1A.
        ' At -2 the loop stops.
        Do Until laenge < -1
            tmpOUT = ""
            For i = laenge To laenge + 1
                tmpOUT = tmpOUT & strHash.Substring(i, 1)
            Next
            laenge = laenge - 2
            Input(Ziel2) = Val("&H" & tmpOUT)
            Ziel2 = Ziel2 + 1
        Loop

        ' The whole patched buffer is written over the original path, with the new checksum
        ' included.
        fs2 = New FileStream(TextBoxPfad.Text, FileMode.OpenOrCreate)
        fs2.Write(Input, 0, Input.Length)
        fs2.Close()

        My.Computer.FileSystem.DeleteFile("checksum.tmp")

        MessageBox.Show("OPTION File saved...", "Done...", MessageBoxButtons.OK)
    End Sub


    Private Sub ButtonOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpen.Click
        Dim datei As New OpenFileDialog

        datei.Filter = "Bin-File (PES2010_OPTION.bin)|*.bin"
        datei.FileName = "PES2010_OPTION.bin"
        datei.Title = "Datei Öffnen"

        If datei.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBoxPfad.Text = datei.FileName
            ' Only the first byte of each block is read, and it stands for the whole block written
            ' on save.
            Using br As New BinaryReader(datei.OpenFile, System.Text.Encoding.Default)

                br.BaseStream.Position = 2696
                TextBoxClassicTeams.Text = br.ReadByte()

                br.BaseStream.Position = 33168
                TextBoxClassicPlayer.Text = br.ReadByte()

            End Using

            ComboBoxClassicPlayer.Enabled = True
            ComboBoxClassicTeams.Enabled = True
            ButtonSave.Enabled = True
            ' Open is disabled after one file is loaded, so each form session edits a single file.
            ButtonOpen.Enabled = False
        End If
    End Sub

    Private Sub TextBoxClassicTeams_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClassicTeams.TextChanged
        ' Only the exact values shown update the combo box; any other text leaves its display
        ' unchanged.
        If TextBoxClassicTeams.Text = "1" Then
            ComboBoxClassicTeams.Text = "Unlock - YES"
        End If
        If TextBoxClassicTeams.Text = "0" Then
            ComboBoxClassicTeams.Text = "Unlock - NO"
        End If
    End Sub

    Private Sub TextBoxClassicPlayer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxClassicPlayer.TextChanged
        If TextBoxClassicPlayer.Text = "255" Then
            ComboBoxClassicPlayer.Text = "Unlock - YES"
        End If
        If TextBoxClassicPlayer.Text = "0" Then
            ComboBoxClassicPlayer.Text = "Unlock - NO"
        End If
    End Sub

    Private Sub classic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxClassicPlayer.Enabled = False
        ComboBoxClassicTeams.Enabled = False
        ButtonSave.Enabled = False
    End Sub

    Private Sub ComboBoxClassicTeams_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxClassicTeams.SelectedIndexChanged
        ' Index 0 means unlock and index 1 means lock. Setting the text box fires its TextChanged
        ' handler, which sets the matching combo text in turn.
        If ComboBoxClassicTeams.SelectedIndex = 0 Then
            TextBoxClassicTeams.Text = "1"
        End If
        If ComboBoxClassicTeams.SelectedIndex = 1 Then
            TextBoxClassicTeams.Text = "0"
        End If
    End Sub

    Private Sub ComboBoxClassicPlayer_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxClassicPlayer.SelectedIndexChanged
        If ComboBoxClassicPlayer.SelectedIndex = 0 Then
            ' Player unlock uses 255 where team unlock uses 1; both use 0 for locked.
            TextBoxClassicPlayer.Text = "255"
        End If
        If ComboBoxClassicPlayer.SelectedIndex = 1 Then
            TextBoxClassicPlayer.Text = "0"
        End If
    End Sub
End Class
