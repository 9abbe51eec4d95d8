''' <summary>
''' Checks the main window's players, its list of installed fan chants and its about box. The player
''' tests expect a player's URL to take its text box's path when the player gains focus. The Form1
''' test expects only .wav and .str files to be listed, and the about test expects OK to dispose the
''' form.
''' </summary>
Public Class WindowTests
    Inherits MainWindowTest

    <Fact>
    Public Sub J5_UpperPlayerGetsTheWavWhenEntered()
        Main.TextBox1.Text = "/sounds/chant.wav"
        Main.AxWindowsMediaPlayer1.Focus()
        Assert.Equal("/sounds/chant.wav", Main.AxWindowsMediaPlayer1.URL)
    End Sub

    <Fact>
    Public Sub J10_LowerPlayerGetsTheMp3WhenEntered()
        Main.TextBox2.Text = "/sounds/song.mp3"
        Main.AxWindowsMediaPlayer2.Focus()
        Assert.Equal("/sounds/song.mp3", Main.AxWindowsMediaPlayer2.URL)
    End Sub

    <Fact>
    Public Sub J7_Form1ListsTheInstalledFanChants()
        For Each name As String In New String() {"Bayern.wav", "HSV.wav", "Real.str", "liesmich.txt"}
            File.WriteAllText(Path.Combine(Folder, name), "")
        Next
        Main.TextBox3.Text = Folder
        Main.Button7.PerformClick()
        Dim list As ListBox = Global.FM_Soundeditor.My.MyProject.Forms.Form1.ListBox1
        ' Sorting before comparing makes the check independent of the order in which the files are
        ' listed.
        Assert.Equal(New String() {"Bayern.wav", "HSV.wav", "Real.str"}, list.Items.Cast(Of String)().OrderBy(Function(s) s))
    End Sub

    <Fact>
    Public Sub J14_InfoShowsTheAssemblysAttributesAndOKClosesIt()
        Main.Button8.PerformClick()
        Dim about As Global.FM_Soundeditor.AboutBox1 = Global.FM_Soundeditor.My.MyProject.Forms.AboutBox1
        Assert.Equal("FM-Soundeditor", about.LabelTitle.Text)
        Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
        Assert.Equal(Main.Label1.Text, about.LabelCopyright.Text)
        Assert.Contains("Fangesänge", about.LabelDescription.Text)
        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub
End Class
