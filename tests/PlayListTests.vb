''' <summary>
''' Drives the form against real user settings and a real file dialog. The shared constructor points
''' XDG_DATA_HOME at a fresh temp folder before any settings are read, so these tests neither see
''' nor change the user's own play list.
''' </summary>
Public Class PlayListTests
    Const DefaultSong = "http://music-host.example/Products/Music/Beat%20Seven.mp3"

    ' Mono keeps user settings under XDG_DATA_HOME: this run's go to a folder of their own.
    Shared ReadOnly SettingsFolder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Shared Sub New()
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", SettingsFolder)
    End Sub

    <Fact>
    Public Sub FirstStartListsTheDefaultAndEachStartListsWhatWasLeft()
        ' Deleting the folder and then reloading makes this a first start, where the setting falls
        ' back to its default.
        If IO.Directory.Exists(SettingsFolder) Then IO.Directory.Delete(SettingsFolder, True)
        My.Settings.Reload()
        Dim listed As String() = Nothing
        ' Runs on each idle turn of the message loop that Run starts; once the main form is open,
        ' it records the list and closes the form, which ends Run.
        Dim addAndClose As EventHandler = Sub()
                                              If Application.OpenForms.Count = 0 Then Return
                                              Dim main = DirectCast(Application.OpenForms(0), Form1)
                                              listed = main.ListBox1.Items.Cast(Of String).ToArray()
                                              main.ListBox1.Items.Add("added.mp3")
                                              main.Close()
                                          End Sub
        AddHandler Application.Idle, addAndClose
        My.Application.Run(New String() {})
        RemoveHandler Application.Idle, addAndClose
        Assert.Equal({DefaultSong}, listed)

        ' Reloading reads what the first run left in the settings, so a new Form1 must list the
        ' default song followed by added.mp3.
        My.Settings.Reload()
        Using form As New Form1
            form.Show()
            Assert.Equal({DefaultSong, "added.mp3"}, form.ListBox1.Items.Cast(Of String))
            form.ClearButton.PerformClick()
            form.Close()
        End Using
        ' Clear followed by Close stores an empty list; saving and reloading checks that an empty
        ' list comes back instead of the default.
        My.Settings.Save()
        My.Settings.Reload()
        Assert.Empty(My.Settings.PlayList)
    End Sub

    <Fact>
    Public Sub OpenAddsTheChosenFilesAtTheEndAndCancelAddsNothing()
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim first = IO.Path.Combine(folder, "b.mp3"), second = IO.Path.Combine(folder, "a.mp3")
        IO.File.WriteAllText(first, "")
        IO.File.WriteAllText(second, "")
        ' The dialog's name box takes several quoted names separated by a space; putting b.mp3
        ' before a.mp3 checks that the order is kept rather than sorted.
        Dim chosen = """" & first & """ """ & second & """"
        Using form As New Form1
            form.OpenFileDialog1.InitialDirectory = folder ' not the last folder that Mono's dialog keeps
            form.Show()
            Dim expected = form.ListBox1.Items.Cast(Of String).Concat({first, second}).ToArray()
            ChooseAndClick(form, chosen, "Open")
            Assert.Equal(expected, form.ListBox1.Items.Cast(Of String))
            ChooseAndClick(form, chosen, "Cancel")
            Assert.Equal(expected, form.ListBox1.Items.Cast(Of String))
        End Using
        IO.Directory.Delete(folder, True)
    End Sub

    ' Types the file names into the dialog that OpenButton shows, and presses one of its buttons.
    Private Shared Sub ChooseAndClick(form As Form1, fileNames As String, button As String)
        ' The tick fires inside the modal loop that ShowDialog runs, after the dialog is open; it
        ' stops itself so that it acts only once.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim dialog = Application.OpenForms.Cast(Of Form).Last()
                                   dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileNames
                                   dialog.Controls.OfType(Of Button).First(Function(c) c.Text = button).PerformClick()
                               End Sub
        timer.Start()
        form.OpenButton.PerformClick()
        timer.Dispose()
    End Sub
End Class
