''' <summary>
''' Loads the Master and Land tables into FM09DataSet1 when the form opens, and lets the user pick a
''' .wav file and an .mp3 file, preview each in its own media player, and copy them into folders
''' chosen through save dialogs. TextBox1 and TextBox2 hold the picked source files. TextBox3 holds
''' the start folder for the .wav copy, and TextBox4 holds a base folder under which the .mp3
''' dialogs open fixed subfolders. Every copy goes through CopyFile, which reports failures instead
''' of throwing. The navigator's save button writes Land edits back through TableAdapterManager.
''' </summary>
Public Class Main

    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MasterTableAdapter.Fill(Me.FM09DataSet1.Master)
        ' Mono drops the relation that InitializeComponent sets before LandBindingSource is ready.
        Me.LandMasterBindingSource.DataMember = "Land_Master"
        Me.LandTableAdapter.Fill(Me.FM09DataSet1.Land)

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The filter string alternates display text and pattern, separated by "|", so this gives a
        ' single entry.
        OpenFileDialog1.Filter = ".wav |*.wav"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' TextBox1 is both the copy source for Button4 and the URL for AxWindowsMediaPlayer1.
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Starts in the folder picked through Button9 and suggests KurznamenLabel1's bound text as
        ' the file name.
        SaveFileDialog1.InitialDirectory = TextBox3.Text
        SaveFileDialog1.FileName = KurznamenLabel1.Text

        ' Two entries, .wav and .str. AddExtension appends the selected entry's extension when the
        ' typed name has none.
        SaveFileDialog1.Filter = ".wav |*.wav |.str |*.str"
        SaveFileDialog1.AddExtension = True

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' If no file was picked, TextBox1 is empty and CopyFile shows the error message
            ' instead.
            CopyFile(TextBox1.Text, SaveFileDialog1.FileName)
        End If

    End Sub

    ''' <summary>
    ''' Copies the chosen file; when it cannot be copied (none chosen, or gone), says so instead of
    ''' ending the program.
    ''' </summary>
    Private Sub CopyFile(ByVal source As String, ByVal destination As String)
        Try
            ' Any error, such as an empty or missing source, goes to the catch block below.
            ' OverwritePrompt is true by default, so the save dialogs ask before an existing name
            ' is reused.
            FileCopy(source, destination)
        Catch ex As Exception
            ' Shows a fixed German message followed by the exception's own text.
            MsgBox("Die Datei konnte nicht kopiert werden." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
            OpenFileDialog2.Filter = ".mp3 |*.mp3"
            If OpenFileDialog2.ShowDialog() = DialogResult.OK Then
                ' TextBox2 is the copy source for Buttons 5, 6 and 3 and the URL for
                ' AxWindowsMediaPlayer2.
                TextBox2.Text = OpenFileDialog2.FileName
            End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        SaveFileDialog2.InitialDirectory = TextBox4.Text & "\user\songs\stadiumentry"
        ' The same EditorIDLabel1 text is the suggested name in all three .mp3 dialogs.
        SaveFileDialog2.FileName = EditorIDLabel1.Text
        SaveFileDialog2.Filter = ".mp3 |*.mp3"
        SaveFileDialog2.AddExtension = True
        If SaveFileDialog2.ShowDialog() = DialogResult.OK Then
            CopyFile(TextBox2.Text, SaveFileDialog2.FileName)
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Same as Button5, but opens the goalmusic subfolder.
        SaveFileDialog3.InitialDirectory = TextBox4.Text & "\user\songs\goalmusic"
        SaveFileDialog3.FileName = EditorIDLabel1.Text
        SaveFileDialog3.Filter = ".mp3 |*.mp3"
        SaveFileDialog3.AddExtension = True
        If SaveFileDialog3.ShowDialog() = DialogResult.OK Then
            CopyFile(TextBox2.Text, SaveFileDialog3.FileName)
        End If
    End Sub

    Private Sub NameComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub KurznamenLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Opens the songs folder itself rather than one of its subfolders.
        SaveFileDialog4.InitialDirectory = TextBox4.Text & "\user\songs"
        SaveFileDialog4.FileName = EditorIDLabel1.Text
        SaveFileDialog4.Filter = ".mp3 |*.mp3"
        SaveFileDialog4.AddExtension = True
        If SaveFileDialog4.ShowDialog() = DialogResult.OK Then
            CopyFile(TextBox2.Text, SaveFileDialog4.FileName)
        End If
    End Sub

    Private Sub LandComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NameComboBox_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim command As String = "Select Name [Land-Nr] From Master Where [Land-Nr] = Land_NrLabel1.text"
    End Sub

    Private Sub AxWindowsMediaPlayer1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.Enter
        ' The URL is reassigned each time the player gets focus, so a newly picked file takes
        ' effect the next time the player is entered.
        AxWindowsMediaPlayer1.URL = TextBox1.Text
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Uses the default form instance, shown without blocking this form.
        Form1.Show()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        AboutBox1.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LandComboBox_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            ' Sets the start folder that Button4's save dialog uses.
            TextBox3.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If FolderBrowserDialog2.ShowDialog() = DialogResult.OK Then
            ' Sets the base folder for the three .mp3 save dialogs.
            TextBox4.Text = FolderBrowserDialog2.SelectedPath
        End If
    End Sub

    Private Sub AxWindowsMediaPlayer2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer2.Enter
        AxWindowsMediaPlayer2.URL = TextBox2.Text
    End Sub

    Private Sub Land_NrLabel3_BindingContextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Land_NrLabel3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LandBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LandBindingNavigatorSaveItem.Click
        ' Order matters here. Validate commits the value in the focused control, EndEdit moves the
        ' current row's edits into the Land table, and only then does UpdateAll send the dataset's
        ' changes to the database. Without EndEdit, the row being edited would not be saved.
        Me.Validate()
        Me.LandBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.FM09DataSet1)

    End Sub

    Private Sub LandComboBox_SelectedIndexChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LandComboBox.SelectedIndexChanged

    End Sub
End Class
