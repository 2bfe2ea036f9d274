Imports System.IO
Public Class Form6
    ''' <summary>
    ''' Runs only after the user confirms a file in the open dialog, and replaces the whole editor
    ''' text with the file's contents; a file that can't be read leaves the text and says why.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Try
            Dim sr As StreamReader = New StreamReader(Me.OpenFileDialog1.FileName)
            Me.TextBox1.Text = sr.ReadToEnd
            sr.Close()
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' The file name has already been chosen when FileOk fires, so these dialog settings only
        ' take effect the next time the dialog is shown.
        SaveFileDialog1.Filter = "Plist files (*.plist)|*.plist"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.RestoreDirectory = True
        ' StreamWriter overwrites any existing file at the chosen path and writes the editor text
        ' unchanged.
        Try
            Dim sw As StreamWriter = New StreamWriter(SaveFileDialog1.FileName)
            sw.Write(Me.TextBox1.Text)
            sw.Close()
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' The dialog's result is ignored here; saving happens in the FileOk handler, so cancelling
    ''' writes nothing.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        OpenFileDialog1.ShowDialog()
    End Sub
End Class
