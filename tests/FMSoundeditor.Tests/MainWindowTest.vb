Imports Mono.Data.Sqlite

''' <summary>
''' Opens the main window as the program does (the default instance My.Forms.Main, shown, so that
''' Main_Load fills it) on a fresh copy of the shipped database, and afterwards closes every window
''' and deletes the test's folders.
''' </summary>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly Folder As String
    Protected ReadOnly Main As Global.FM_Soundeditor.Main

    Protected Sub New()
        Folder = NewFolder()
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(MainWindowTest).Assembly.Location), "FM09.db"), Path.Combine(Folder, "FM09.db"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Main = Global.FM_Soundeditor.My.MyProject.Forms.Main
        Main.Show()
        Application.DoEvents()
    End Sub

    Protected Function NewFolder() As String
        Dim result As String = Path.Combine(Root, Path.GetRandomFileName())
        Directory.CreateDirectory(result)
        Return result
    End Function

    ''' <summary>Reads one value from the database file the window works on.</summary>
    Protected Function Query(ByVal sql As String) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "FM09.db"))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Answers the next modal dialog that the program opens with a button of the given text: types
    ''' fileName into its file name box when one is given, then clicks that button.
    ''' </summary>
    Protected Shared Sub Answer(ByVal button As String, Optional ByVal fileName As String = Nothing)
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick,
            Sub()
                Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.Controls.OfType(Of Button)().Any(Function(b) b.Text = button))
                If dialog Is Nothing Then Return
                timer.Dispose()
                If fileName IsNot Nothing Then
                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                End If
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
            End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Global.FM_Soundeditor.My.MyProject.Forms.Form1 = Nothing
        Global.FM_Soundeditor.My.MyProject.Forms.AboutBox1 = Nothing
        Global.FM_Soundeditor.My.MyProject.Forms.Main = Nothing
        Directory.Delete(Root, True)
    End Sub
End Class
