' Stand-in for the Infragistics Windows Forms controls: tab control, tabs and their pages (Infragistics.Win.UltraWinTabControl, Infragistics.Win.UltraWinTabs).
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinTabControl

    ''' <summary>A tab control showing one tab, headed with its Text, for each visible UltraTab of Tabs.</summary>
    Public Class UltraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public ReadOnly Property Tabs As New List(Of UltraTab)
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property TabOrientation As UltraWinTabs.TabOrientation
        Public Property TextOrientation As UltraWinTabs.TextOrientation
        Public Property ViewStyle As ViewStyle

        ''' <summary>Shows the pages of the visible tabs, in the order of Tabs and headed with their Text.</summary>
        Friend Sub ShowTabs()
            TabPages.Clear()
            For Each item In Tabs
                item.Owner = Me
                item.TabPage.Text = item.Text
                If item.Visible Then TabPages.Add(item.TabPage)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowTabs()
        End Sub
    End Class

    Public Class UltraTab
        Friend Owner As UltraTabControl
        Private caption As String
        Private shown As Boolean = True
        Public Property TabPage As UltraTabPageControl

        Public Property Text As String
            Get
                Return caption
            End Get
            Set(value As String)
                caption = value
                If Owner IsNot Nothing Then Owner.ShowTabs()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return shown
            End Get
            Set(value As Boolean)
                shown = value
                If Owner IsNot Nothing Then Owner.ShowTabs()
            End Set
        End Property
    End Class

    ''' <summary>The page whose controls show under a tab.</summary>
    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    Public Class UltraTabSharedControlsPage
        Inherits TabPage
    End Class

    Public Enum ViewStyle
        Office2007
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinTabs

    Public Enum TabOrientation
        LeftTop
    End Enum

    Public Enum TextOrientation
        Horizontal
    End Enum

End Namespace
