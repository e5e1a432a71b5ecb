''' <summary>
''' Keeps a list of file names in ListBox1 across restarts: loading fills it from the PlayList
''' setting, Open appends the files chosen in OpenFileDialog1, Clear empties it, and closing writes
''' the list back into the setting.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each song As String In My.Settings.PlayList
            ListBox1.Items.Add(song)
        Next
    End Sub

    Private Sub OpenButton_Click(sender As Object, e As EventArgs) Handles OpenButton.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' AddRange puts the chosen names after those already listed, in the dialog's order; on
            ' Cancel the list is left unchanged.
            ListBox1.Items.AddRange(OpenFileDialog1.FileNames)
        End If
    End Sub

    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ListBox1.Items.Clear()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A new list, as Mono saves a list changed in place while it holds its default as empty
        Dim playList As New StringCollection
        For Each song As String In ListBox1.Items
            playList.Add(song)
        Next
        My.Settings.PlayList = playList
    End Sub
End Class
