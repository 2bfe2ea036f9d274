' These xUnit tests drive the installer's forms without a user and check what they show and write.
' xUnit makes a new instance for each test, so each test gets its own temporary folder: the
' constructor creates it and makes it the current directory, and Dispose disposes every open form
' and then deletes it. The tests show Form2, reach its tabs and menus through the MenuStrip inside
' its MetroShell, and click with PerformClick. File dialogs are completed through FileDialog's
' protected OnFileOk, so no dialog window appears.
Imports System.ComponentModel
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms
Imports Chameleon_installer_for_windows
Imports Xunit

Public Class JobsTests
    Implements IDisposable

    ''' <summary>
    ''' The random name keeps each test's files apart, and relative names such as "in.plist" land
    ''' here because the constructor makes this folder current.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Directory.SetCurrentDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies OpenForms first, because disposing a form removes it from that collection
        ' while it is being walked.
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        ' The process leaves the folder before deleting it, because Windows won't delete a
        ' directory that is some process's current directory.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(Folder, True)
    End Sub

    Private Shared Function ShownForm2() As Form2
        Dim main As New Form2()
        main.Show()
        Return main
    End Function

    Private Shared Function StripItem(ByVal main As Form2, ByVal text As String) As ToolStripMenuItem
        ' Single throws unless the shell holds exactly one MenuStrip, and the text must match
        ' exactly, including the ampersand in "&File".
        Dim strip = main.MetroShell1.Controls.OfType(Of MenuStrip)().Single()
        Return strip.Items.OfType(Of ToolStripMenuItem)().Single(Function(item) item.Text = text)
    End Function

    Private Shared Function IsOpen(ByVal kind As Type) As Boolean
        ' The form must be visible, so a form that was created but never shown, or later hidden,
        ' does not count as open.
        Return Application.OpenForms.Cast(Of Form)().Any(Function(open) open.GetType() Is kind AndAlso open.Visible)
    End Function

    Private Shared Sub RaiseFileOk(ByVal dialog As FileDialog, ByVal file As String)
        dialog.FileName = file
        ' OnFileOk raises the FileOk event that the form handles, and FileName is set first so
        ' that the handler reads it.
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog, {New CancelEventArgs()})
    End Sub

    <Fact>
    Public Sub StartOpensForm2OnStep1()
        Dim app As New Chameleon_installer_for_windows.My.MyApplication()
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' OnCreateMainForm is not public, so reflection calls it; this sets MainForm without
        ' starting the application's message loop.
        GetType(Chameleon_installer_for_windows.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = DirectCast(GetType(Chameleon_installer_for_windows.My.MyApplication).GetProperty("MainForm", flags).GetValue(app), Form2)
        main.Show()
        Assert.Equal("Chameleon 2.1 installer", main.Text)
        Assert.True(main.MetroTabPanel2.Visible)
        Assert.False(main.MetroTabPanel3.Visible)
    End Sub

    <Fact>
    Public Sub TabsShowTheirStepPanel()
        Dim main = ShownForm2()
        StripItem(main, "2 step").PerformClick()
        Assert.True(main.MetroTabPanel3.Visible)
        Assert.False(main.MetroTabPanel2.Visible)
        StripItem(main, "1 step").PerformClick()
        Assert.True(main.MetroTabPanel2.Visible)
        Assert.False(main.MetroTabPanel3.Visible)
    End Sub

    <Fact>
    Public Sub ClickOnTabStripOpensForm3()
        ' Clicking a tab also raises the shell's Click, through the handler the stub adds to every
        ' strip entry, and the form is expected to open Form3 on that.
        StripItem(ShownForm2(), "1 step").PerformClick()
        Assert.True(IsOpen(GetType(Form3)))
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        Dim main = ShownForm2()
        StripItem(main, "&File").DropDownItems(0).PerformClick()
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub Step1WritesOneChameleonImageOnEachClickAndOpensForm3()
        Dim main = ShownForm2()
        main.Button2.PerformClick()
        main.Button2.PerformClick()
        Dim once = Chameleon_installer_for_windows.My.Resources.Chameleon
        ' After two clicks the file must still equal the resource exactly, so each click replaces
        ' the file rather than appending; an append would double its length.
        Assert.Equal(once, File.ReadAllBytes("C:\VelbeRenChameleon.iso"))
        Assert.True(IsOpen(GetType(Form3)))
    End Sub

    <Fact>
    Public Sub Step2WritesEasyBCDBesideTheInstaller()
        Dim written = Path.Combine(Application.StartupPath, "EasyBCD.exe")
        ' The file is deleted first so that a copy left by an earlier run can't make the test
        ' pass.
        File.Delete(written)
        Dim main = ShownForm2()
        StripItem(main, "2 step").PerformClick()
        main.Button1.PerformClick()
        Assert.Equal(Chameleon_installer_for_windows.My.Resources.EasyBCD, File.ReadAllBytes(written))
    End Sub

    <Fact>
    Public Sub Form3OpensThePlistMaker()
        Dim handOn As New Form3()
        handOn.Show()
        handOn.ButtonX1.PerformClick()
        Assert.True(IsOpen(GetType(Form6)))
    End Sub

    <Fact>
    Public Sub PlistMakerOpensAndSavesFiles()
        Dim editor As New Form6()
        editor.Show()
        File.WriteAllText("in.plist", "<plist>opened</plist>")
        RaiseFileOk(editor.OpenFileDialog1, Path.GetFullPath("in.plist"))
        Assert.Equal("<plist>opened</plist>", editor.TextBox1.Text)

        ' The old content is longer than the new text, so the test fails if saving leaves its tail
        ' behind instead of truncating the file.
        File.WriteAllText("out.plist", "an older and longer text than the editor's")
        editor.TextBox1.Text = "<plist/>"
        RaiseFileOk(editor.SaveFileDialog1, Path.GetFullPath("out.plist"))
        Assert.Equal("<plist/>", File.ReadAllText("out.plist"))
    End Sub
End Class
