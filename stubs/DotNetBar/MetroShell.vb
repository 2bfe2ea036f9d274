' Stand-in for DevComponents DotNetBar's MetroShell: a strip at its top shows its Items, the app
' button as a menu and one tab per MetroTabItem, above the tabs' panels.
Imports System.Collections.Generic
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar.Metro
    Public Class MetroShell
        Inherits Control

        Private Const StripHeight As Integer = 29
        Private ReadOnly Strip As New MenuStrip With {.Dock = DockStyle.Top, .AutoSize = False, .Height = StripHeight}

        Public ReadOnly Property Items As New List(Of BaseItem)
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property SystemText As New SystemText
        Public Property CaptionVisible As Boolean
        Public Property HelpButtonText As String
        Public Property KeyTipsFont As Font
        Public Property TabStripFont As Font

        Public Sub New()
            Controls.Add(Strip)
            ' A click on the strip is a click on the shell, as on the real control.
            AddHandler Strip.Click, Sub() OnClick(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' Docked last in front of the panels, so that they fill what the strip leaves.
            Strip.SendToBack()
            If TabStripFont IsNot Nothing Then Strip.Font = TabStripFont
            For Each item In Items
                Dim shown As New ToolStripMenuItem(item.Text)
                Dim tab = TryCast(item, MetroTabItem)
                If tab IsNot Nothing Then
                    tab.Panel.Visible = tab.Checked
                    AddHandler shown.Click, Sub() SelectTab(tab)
                End If
                For Each subItem In item.SubItems
                    AddHandler shown.DropDownItems.Add(subItem.Text).Click, Sub() subItem.RaiseClick()
                Next
                AddHandler shown.Click, Sub() OnClick(EventArgs.Empty)
                Strip.Items.Add(shown)
            Next
        End Sub

        ' Windows Forms scales MinimumSize and MaximumSize with the control; Mono leaves them as
        ' they are, which would cut off the panels when the form's font is scaled.
        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
            Dim min = MinimumSize, max = MaximumSize
            MinimumSize = Size.Empty
            MaximumSize = Size.Empty
            MyBase.ScaleControl(factor, specified)
            MaximumSize = New Size(CInt(max.Width * factor.Width), CInt(max.Height * factor.Height))
            MinimumSize = New Size(CInt(min.Width * factor.Width), CInt(min.Height * factor.Height))
        End Sub

        Private Sub SelectTab(ByVal tab As MetroTabItem)
            For Each other In Items.OfType(Of MetroTabItem)()
                other.Checked = other Is tab
                other.Panel.Visible = other.Checked
            Next
        End Sub
    End Class
End Namespace
