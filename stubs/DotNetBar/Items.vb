' Stand-in for DevComponents DotNetBar's items: the entries that a MetroShell shows in its strip.
Imports System.Collections.Generic
Imports System.Drawing

Namespace DevComponents.DotNetBar
    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
        Public Property BeginGroup As Boolean
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        Public Event Click As EventHandler

        Friend Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
    End Class

    Public Class QatCustomizeItem
        Inherits BaseItem
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro
    ''' <summary>The app button: the shell shows it as a menu of its SubItems.</summary>
    Public Class MetroAppButton
        Inherits ButtonItem

        Public Property AutoExpandOnClick As Boolean
        Public Property CanCustomize As Boolean
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingHorizontal As Integer
        Public Property ImagePaddingVertical As Integer
        Public Property ShowSubItems As Boolean
    End Class

    ''' <summary>A tab of the shell; choosing it checks it and shows its Panel.</summary>
    Public Class MetroTabItem
        Inherits ButtonItem

        Public Property Checked As Boolean
        Public Property Panel As MetroTabPanel
    End Class
End Namespace
