' Stand-in for the Infragistics Windows Forms controls: tooltips (Infragistics.Win.UltraWinToolTip).
Imports System.ComponentModel
Imports System.Text.RegularExpressions

Namespace Infragistics.Win.UltraWinToolTip

    ''' <summary>Shows each control's UltraToolTipInfo text in a tooltip.</summary>
    Public Class UltraToolTipManager
        Inherits Component
        Private ReadOnly tip As New ToolTip
        Public Property ContainingControl As ContainerControl

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>The text is ToolTipText, or when that is empty ToolTipTextFormatted without its markup.</summary>
        Public Sub SetUltraToolTip(control As Control, info As UltraToolTipInfo)
            ' This stub ignores the title, image, Enabled and appearances, while Infragistics
            ' shows the title and image and honours Enabled; formatted text here loses its tags
            ' rather than being rendered.
            tip.SetToolTip(control, If(info.ToolTipText <> "", info.ToolTipText, Regex.Replace(info.ToolTipTextFormatted & "", "<[^>]*>", "")))
        End Sub
    End Class

    Public Class UltraToolTipInfo
        Public Property ToolTipText As String
        Public Property ToolTipTextFormatted As String
        Public Property ToolTipImage As ToolTipImage
        Public Property ToolTipTitle As String
        Public Property Enabled As DefaultableBoolean
        Public Property Appearance As Appearance
        Public Property ToolTipTitleAppearance As Appearance

        Public Sub New(toolTipText As String, toolTipImage As ToolTipImage, toolTipTitle As String, enabled As DefaultableBoolean)
            Me.ToolTipText = toolTipText
            Me.ToolTipImage = toolTipImage
            Me.ToolTipTitle = toolTipTitle
            Me.Enabled = enabled
        End Sub
    End Class

End Namespace
