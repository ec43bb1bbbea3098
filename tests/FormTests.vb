Imports GTAV_Vehicle_Installer.My
Imports Xunit

'WinForms under Mono is not thread-safe: the form tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test drives the forms through their default instances and button clicks, asserting on what
''' the user would see.
''' </summary>
Public Class FormTests

    Private Const LogPath As String = "C:\VehicleLog\VehicleLog.txt"

    <Fact>
    Public Sub VehicleListWritesTheChoiceToTheMainWindow()
        MyProject.Forms.Form1.Show()
        For Each vehicle As String In {"Adder", "Zentorno [DLC]"}
            MyProject.Forms.Form1.Button1.PerformClick()
            Dim list = MyProject.Forms.Form5
            list.ListBox3.SelectedItem = vehicle
            list.Button1.PerformClick()
            Assert.Equal(vehicle, MyProject.Forms.Form1.TextBox4.Text)
            ' Choosing a vehicle disposes the list, so the next Button1 click gets a fresh default
            ' Form5 with nothing selected.
            Assert.True(list.IsDisposed)
        Next
        ' With no vehicle selected, confirming the list writes an empty string to TextBox4.
        MyProject.Forms.Form1.Button1.PerformClick()
        MyProject.Forms.Form5.Button1.PerformClick()
        Assert.Equal("", MyProject.Forms.Form1.TextBox4.Text)
    End Sub

    <Fact>
    Public Sub EventLogShowsTheLogFileAndClearsOnlyTheText()
        ' Removing the log makes Form6 open with its placeholder text.
        System.IO.File.Delete(LogPath)
        MyProject.Forms.Form1.Button2.PerformClick()
        Assert.Equal("no log to read", MyProject.Forms.Form6.RichTextBox1.Text)
        MyProject.Forms.Form6.Button2.PerformClick()
        ' The test expects Button1 to reload the log after Button2 cleared the text, which brings
        ' the placeholder back.
        MyProject.Forms.Form6.Button1.PerformClick()
        Assert.Equal("no log to read", MyProject.Forms.Form6.RichTextBox1.Text)
        MyProject.Forms.Form6.Close()

        System.IO.File.WriteAllText(LogPath, "Installed Adder")
        Try
            MyProject.Forms.Form1.Button2.PerformClick()
            Dim log = MyProject.Forms.Form6
            Assert.Equal("Installed Adder", log.RichTextBox1.Text)
            log.Button2.PerformClick()
            Assert.Equal("", log.RichTextBox1.Text)
            ' Clearing empties only the text box; the file keeps its content.
            Assert.Equal("Installed Adder", System.IO.File.ReadAllText(LogPath))
            log.Close()
        Finally
            System.IO.File.Delete(LogPath)
        End Try
    End Sub

    <Fact>
    Public Sub DonationWindowShowsItsTextAndPicture()
        MyProject.Forms.Form1.Button3.PerformClick()
        Dim donation = MyProject.Forms.Form7
        Assert.True(donation.Visible)
        Assert.StartsWith("This program is free.", donation.RichTextBox1.Text)
        Assert.Equal(New System.Drawing.Size(176, 74), donation.PictureBox1.Image.Size)
        donation.Close()
    End Sub
End Class
