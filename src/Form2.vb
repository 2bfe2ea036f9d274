Imports System.IO

''' <summary>
''' Writes the embedded Chameleon resource bytes to a fixed file at the drive root and then opens
''' Form3; Form3 also opens on a shell click.
''' Step 2 writes EasyBCD beside the installer and starts it.
''' </summary>
Public Class Form2
    Sub SaveFromResources(ByVal FilePath As String, ByVal File As Object)
        ' False means overwrite, so running the install twice leaves one copy of the bytes;
        ' a non-Byte() object fails the cast.
        My.Computer.FileSystem.WriteAllBytes(FilePath, CType(File, Byte()), False)
    End Sub
   
    Private Sub MetroShell1_Click(sender As Object, e As System.EventArgs) Handles MetroShell1.Click
        Form3.Show()
    End Sub

    Private Sub ButtonItem1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonItem1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        SaveFromResources("C:\VelbeRenChameleon.iso", My.Resources.Chameleon)
        Form3.Show()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim EasyBCD As String = Path.Combine(Application.StartupPath, "EasyBCD.exe")
        SaveFromResources(EasyBCD, My.Resources.EasyBCD)
        Process.Start(EasyBCD)
    End Sub


End Class
