''' <summary>
''' Shown after the install: hands on to the Free plist maker.
''' </summary>
Public Class Form3
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Form6.Show()
    End Sub
End Class
