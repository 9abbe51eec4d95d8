''' <summary>
''' Drives the main window's browse and save buttons through their dialogs, which Answer handles; it
''' is queued before each click because a modal dialog keeps PerformClick from returning until the
''' dialog closes. Each file holds its own name as content, so an assertion can tell which source
''' landed where. Saved names come from the first club, giving Bayern.wav and 1001.mp3.
''' </summary>
Public Class SoundFileTests
    Inherits MainWindowTest

    Private Function MakeFile(ByVal name As String) As String
        Dim result As String = Path.Combine(NewFolder(), name)
        File.WriteAllText(result, name)
        Return result
    End Function

    <Fact>
    Public Sub J3_ChosenFanSoundFolderLandsInTextBox3()
        Main.FolderBrowserDialog1.SelectedPath = Folder
        Answer("OK")
        Main.Button9.PerformClick()
        Assert.Equal(Folder, Main.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub J4_ChosenWavLandsInTextBox1()
        Dim wav As String = MakeFile("chant.wav")
        ' The dialog opens in the file's folder, so typing only the bare file name selects it.
        Main.OpenFileDialog1.InitialDirectory = Path.GetDirectoryName(wav) ' the folder the user browses to
        Answer("Open", "chant.wav")
        Main.Button1.PerformClick()
        Assert.Equal(wav, Main.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub J6_WavIsCopiedAsTheClubsFanChant()
        Main.TextBox1.Text = MakeFile("chant.wav")
        Main.TextBox3.Text = Folder
        Answer("Save")
        Main.Button4.PerformClick()
        Assert.Equal("chant.wav", File.ReadAllText(Path.Combine(Folder, "Bayern.wav")))
    End Sub

    <Fact>
    Public Sub J6_CancelCopiesNothing()
        Dim chants As String = NewFolder()
        Main.TextBox1.Text = MakeFile("chant.wav")
        Main.TextBox3.Text = chants
        ' Answering Cancel checks that Button4 copies only after the save dialog is confirmed.
        Answer("Cancel")
        Main.Button4.PerformClick()
        Assert.Empty(Directory.GetFiles(chants))
    End Sub

    <Fact>
    Public Sub J6_J11_SavingWithNoFileLoadedSaysSoAndCopiesNothing()
        Main.TextBox3.Text = NewFolder()
        Main.TextBox4.Text = NewFolder()
        For Each button As Button In New Button() {Main.Button4, Main.Button5}
            Answer("Save")
            ' Two answers are queued: Save for the file dialog, then OK for the message box that
            ' follows it; each timer stops after it answers one dialog.
            Answer("OK") ' the message that nothing could be copied
            button.PerformClick()
        Next
        ' AllDirectories also catches files saved into any subfolder, such as user/songs.
        Assert.Empty(Directory.GetFiles(Main.TextBox3.Text, "*", SearchOption.AllDirectories))
        Assert.Empty(Directory.GetFiles(Main.TextBox4.Text, "*", SearchOption.AllDirectories))
    End Sub

    <Fact>
    Public Sub J8_ChosenMainFolderLandsInTextBox4()
        Main.FolderBrowserDialog2.SelectedPath = Folder
        Answer("OK")
        Main.Button10.PerformClick()
        Assert.Equal(Folder, Main.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub J9_ChosenMp3LandsInTextBox2()
        Dim mp3 As String = MakeFile("song.mp3")
        Main.OpenFileDialog2.InitialDirectory = Path.GetDirectoryName(mp3) ' the folder the user browses to
        Answer("Open", "song.mp3")
        Main.Button2.PerformClick()
        Assert.Equal(mp3, Main.TextBox2.Text)
    End Sub

    ''' <summary>Saves a loaded mp3 with the button given and returns the folder under user/songs it lands in.</summary>
    Private Function SaveMp3(ByVal button As Button) As String
        For Each songs As String In New String() {"stadiumentry", "goalmusic"}
            ' Both song subfolders are made first, so each button's target folder exists before
            ' saving.
            Directory.CreateDirectory(Path.Combine(Folder, "user", "songs", songs))
        Next
        Main.TextBox2.Text = MakeFile("song.mp3")
        Main.TextBox4.Text = Folder
        Answer("Save")
        button.PerformClick()
        ' Single fails unless exactly one 1001.mp3 exists anywhere under user, so a button that
        ' also wrote to another folder would fail the test.
        Dim saved As String = Directory.GetFiles(Path.Combine(Folder, "user"), "1001.mp3", SearchOption.AllDirectories).Single()
        Assert.Equal("song.mp3", File.ReadAllText(saved))
        Return Path.GetDirectoryName(saved)
    End Function

    <Fact>
    Public Sub J11_Mp3IsSavedAsEntryMusic()
        Assert.Equal(Path.Combine(Folder, "user", "songs", "stadiumentry"), SaveMp3(Main.Button5))
    End Sub

    <Fact>
    Public Sub J12_Mp3IsSavedAsGoalMusic()
        Assert.Equal(Path.Combine(Folder, "user", "songs", "goalmusic"), SaveMp3(Main.Button6))
    End Sub

    <Fact>
    Public Sub J13_Mp3IsSavedAsMatchPreviewMusic()
        ' Match preview music goes straight into user/songs, not into a subfolder.
        Assert.Equal(Path.Combine(Folder, "user", "songs"), SaveMp3(Main.Button3))
    End Sub
End Class
