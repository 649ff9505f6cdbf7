' Stand-in for the Infragistics Windows Forms controls: label, button and group box (Infragistics.Win.Misc).
Imports System.ComponentModel

Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
        Private look As Appearance

        Public Property Appearance As Appearance
            Get
                Return look
            End Get
            Set(value As Appearance)
                look = value
                value.ApplyTo(Me)
            End Set
        End Property
    End Class

    Public Class UltraButton
        Inherits Button
        Private look As Appearance

        Public Property Appearance As Appearance
            Get
                Return look
            End Get
            Set(value As Appearance)
                look = value
                value.ApplyTo(Me)
            End Set
        End Property
    End Class

    ''' <summary>A titled container.</summary>
    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Private look As Appearance
        ''' <summary>
        ''' ViewStyle is only stored here, while in Infragistics it chooses how the group box is
        ''' drawn.
        ''' </summary>
        Public Property ViewStyle As GroupBoxViewStyle

        Public Property Appearance As Appearance
            Get
                Return look
            End Get
            Set(value As Appearance)
                look = value
                value.ApplyTo(Me)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum GroupBoxViewStyle
        Office2003
        Office2007
    End Enum

End Namespace
