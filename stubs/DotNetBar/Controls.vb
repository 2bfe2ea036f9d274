' Stand-in for DevComponents DotNetBar's form, button and panels, on top of Windows Forms.
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Class ButtonX
        Inherits Button

        ''' <summary>
        ''' ColorTable and Style are only stored here; DotNetBar's ButtonX paints itself with them,
        ''' while this one draws as a plain Windows Forms button.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class PanelControl
        Inherits Panel

        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    ''' <summary>A panel that shows its Text as a caption above the controls put into it.</summary>
    Public Class GroupPanel
        Inherits PanelControl

        Private Const CaptionHeight As Integer = 18

        Public Property CanvasColor As Color

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each child As Control In Controls
                child.Top += CaptionHeight
            Next
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Rectangle(0, 0, Width, CaptionHeight), ForeColor)
        End Sub
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroAppForm
        Inherits Form
    End Class

    Public Class MetroTabPanel
        Inherits PanelControl
    End Class
End Namespace
