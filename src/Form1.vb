Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lists the fan chants (.wav and .str, the files Button4 saves) in the fan sound folder
        ' chosen on the main window.
        Dim folder As String = Main.TextBox3.Text
        If Not IO.Directory.Exists(folder) Then Return
        For Each pattern As String In New String() {"*.wav", "*.str"}
            For Each file As String In IO.Directory.GetFiles(folder, pattern)
                ListBox1.Items.Add(IO.Path.GetFileName(file))
            Next
        Next
    End Sub

End Class
