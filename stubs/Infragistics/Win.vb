' Stand-in for the Infragistics Windows Forms controls: shared look settings and list items (Infragistics.Win).
Namespace Infragistics.Win

    ''' <summary>Look settings kept as given; only colours and the image reach the control.</summary>
    Public Class Appearance
        Public Property AlphaLevel As Short
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorAlpha As Alpha
        Public Property BackColorDisabled As Color
        Public Property BackGradientAlignment As GradientAlignment
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderAlpha As Alpha
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BorderColor3DBase As Color
        Public ReadOnly Property FontData As New FontData
        Public Property ForeColor As Color
        Public Property ForeColorDisabled As Color
        Public Property ForegroundAlpha As Alpha
        Public Property Image As Image
        Public Property ImageBackground As Image
        Public Property ImageBackgroundAlpha As Alpha
        Public Property ImageBackgroundDisabled As Image
        Public Property ImageBackgroundStretchMargins As ImageBackgroundStretchMargins
        Public Property ImageBackgroundStyle As ImageBackgroundStyle
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
        Public Property ThemedElementAlpha As Alpha

        ''' <summary>Gives the control the colours and, for a button, the image that were set.</summary>
        Friend Sub ApplyTo(control As Control)
            If ForeColor <> Color.Empty Then control.ForeColor = ForeColor
            If BackColor <> Color.Empty Then control.BackColor = BackColor
            If Image IsNot Nothing AndAlso TypeOf control Is ButtonBase Then CType(control, ButtonBase).Image = Image
        End Sub
    End Class

    ''' <summary>An EditorControl of a grid column: it turns a cell's value into the text shown, and edited text back into a value.</summary>
    Friend Interface ICellEditor
        Function TextOf(value As Object) As String
        Function ValueOf(text As String) As Object
    End Interface

    Public Class FontData
        Public Property BoldAsString As String
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    Public Class ImageBackgroundStretchMargins
        Public Property Margins As Padding

        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Margins = New Padding(left, top, right, bottom)
        End Sub
    End Class

    ''' <summary>An entry of a list: the value it stands for and the text shown.</summary>
    Public Class ValueListItem
        Public Property DataValue As Object
        Public Property DisplayText As String

        Public Overrides Function ToString() As String
            Return DisplayText
        End Function
    End Class

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum Alpha
        Opaque
        Transparent
        UseAlphaLevel
    End Enum

    Public Enum GradientStyle
        None
        Vertical
        Horizontal
        ForwardDiagonal
        RightInverted
        GlassTop50
        GlassTop20Bright
        GlassRight50
    End Enum

    Public Enum GradientAlignment
        Element
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        Office2007
    End Enum

    Public Enum ToolTipImage
        [Default]
    End Enum

    Public Enum TextTrimming
        EllipsisCharacter
    End Enum

    Public Enum ImageBackgroundStyle
        Stretched
        Tiled
    End Enum

    Public Enum UIElementBorderStyle
        None
        Solid
        Dotted
    End Enum

    Public Enum UIElementButtonStyle
        FlatBorderless
    End Enum

    Public Enum HeaderStyle
        WindowsXPCommand
        XPThemed
    End Enum

    Public Enum DropDownStyle
        DropDown
    End Enum

End Namespace
