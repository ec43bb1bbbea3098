Public Class Form5

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Writes to the default instance of Form1, so the choice only appears if that instance is
        ' the one on screen. With nothing selected, the box is emptied.
        Form1.TextBox4.Text = ListBox3.SelectedItem
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Beep)
        Me.Close()
    End Sub
  
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Files As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(ListBox3.Text, FileIO.SearchOption.SearchAllSubDirectories, ListBox3.Text) 'gets info of all files in directory INCLUDING SUBFOLDERS
    End Sub
End Class
