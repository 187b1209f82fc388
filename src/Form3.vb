''' <summary>
''' Keeps a list of chosen file paths and plays the clicked one. The menu opens the file dialog, a
''' confirmed pick adds its full path to BindingSource1, and clicking a ListBox1 entry hands that
''' entry's text to winplayer1 as its URL.
''' </summary>
Public Class Form3


    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Runs only after the user confirms the dialog, and picking the same file again adds a
        ' second entry.
        BindingSource1.Add(OpenFileDialog1.FileName)
    End Sub

    Private Sub SelectMusicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectMusicToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        ' A click that selects nothing makes CStr return Nothing.
        winplayer1.URL = CStr(ListBox1.SelectedItem)
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        My.Forms.Form4.Show()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' Form3 is the main form, so closing it ends the program.
        Close()
    End Sub
End Class
