' Stand-in for the Infragistics Windows Forms controls: text, number, date and list editors (Infragistics.Win.UltraWinEditors).
Imports System.ComponentModel
Imports System.Globalization

Namespace Infragistics.Win.UltraWinEditors

    ''' <summary>A text box whose Value is its text.</summary>
    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize
        Private look As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property NullText As String
        Public Property NullTextAppearance As Appearance
        Public Property ShowOverflowIndicator As Boolean
        Public Property UseOsThemes As DefaultableBoolean
        Public Event ValueChanged As EventHandler

        Public Property Appearance As Appearance
            Get
                Return look
            End Get
            Set(value As Appearance)
                look = value
                value.ApplyTo(Me)
            End Set
        End Property

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A text box holding a number: Value is that number, or DBNull.Value when the box is empty.</summary>
    Public Class UltraNumericEditor
        Inherits TextBox
        Implements ISupportInitialize
        Private look As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property MaskInput As String
        Public Property NullText As String
        Public Property NumericType As NumericType

        Public Property Appearance As Appearance
            Get
                Return look
            End Get
            Set(value As Appearance)
                look = value
                value.ApplyTo(Me)
            End Set
        End Property

        Public Property Value As Object
            Get
                Dim number As Double
                If Double.TryParse(Text, number) Then Return number
                Return DBNull.Value
            End Get
            Set(value As Object)
                If IsDBNull(value) OrElse Convert.ToString(value) = "" Then
                    Text = ""
                Else
                    Text = Convert.ToDouble(value, CultureInfo.InvariantCulture).ToString()
                End If
            End Set
        End Property

        ''' <summary>Ignores a typed character that can't be part of the number: it takes digits, one decimal separator and a minus sign at the start.</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            Dim format = CultureInfo.CurrentCulture.NumberFormat
            Dim typed = e.KeyChar.ToString
            Dim kept = Text.Remove(SelectionStart, SelectionLength)
            e.Handled = Not (Char.IsControl(e.KeyChar) OrElse "0123456789".Contains(typed) _
                OrElse (typed = format.NumberDecimalSeparator AndAlso Not kept.Contains(typed)) _
                OrElse (typed = format.NegativeSign AndAlso SelectionStart = 0 AndAlso Not kept.StartsWith(typed)))
            MyBase.OnKeyPress(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A text box holding a date written as MaskInput shows it ("{LOC}dd/mm/yyyy hh:mm" gives
    ''' 18/08/2009 14:30): Value is that date, or DBNull.Value when the box is empty.
    ''' </summary>
    Public Class UltraDateTimeEditor
        Inherits TextBox
        Implements ISupportInitialize, ICellEditor
        Private look As Appearance
        Private mask As String = "dd/mm/yyyy"
        Private exact As Object = DBNull.Value
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property NullText As String
        Public Property MinDate As Date

        Public Property Appearance As Appearance
            Get
                Return look
            End Get
            Set(value As Appearance)
                look = value
                value.ApplyTo(Me)
            End Set
        End Property

        Public Property MaskInput As String
            Get
                Return mask
            End Get
            Set(value As String)
                Dim shown = Me.Value
                mask = value
                Me.Value = shown
            End Set
        End Property

        ''' <summary>The date pattern of MaskInput: its date part's mm is the month, its time part's hh the 24-hour clock.</summary>
        Private ReadOnly Property Pattern As String
            Get
                Dim parts = mask.Replace("{LOC}", "").Split(" "c)
                Return parts(0).Replace("mm", "MM") & If(parts.Length > 1, " " & parts(1).Replace("hh", "HH"), "")
            End Get
        End Property

        ''' <summary>
        ''' Takes a Date or a date String such as "2009-08-18 14:30:00"; Nothing, DBNull.Value or ""
        ''' empties the box. The date set is given back whole until the text shown is changed.
        ''' </summary>
        Public Property Value As Object
            Get
                Return If(Text = TextOf(exact), exact, ValueOf(Text))
            End Get
            Set(value As Object)
                exact = If(IsDBNull(value) OrElse Convert.ToString(value) = "", DBNull.Value, CObj(Convert.ToDateTime(value, CultureInfo.InvariantCulture)))
                Text = TextOf(exact)
            End Set
        End Property

        ''' <summary>The date written as this editor shows it; "" for no date.</summary>
        Friend Function TextOf(value As Object) As String Implements ICellEditor.TextOf
            If IsDBNull(value) OrElse Convert.ToString(value) = "" Then Return ""
            Return Convert.ToDateTime(value, CultureInfo.InvariantCulture).ToString(Pattern, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>The date the text shows, or DBNull.Value.</summary>
        Friend Function ValueOf(text As String) As Object Implements ICellEditor.ValueOf
            Dim shown As Date
            If Date.TryParseExact(text, Pattern, CultureInfo.InvariantCulture, DateTimeStyles.None, shown) Then Return shown
            Return DBNull.Value
        End Function

        Public Property DateTime As Date
            Get
                Return CDate(Value)
            End Get
            Set(value As Date)
                Me.Value = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A combo box of ValueListItem entries: Value is the chosen entry's DataValue, else the text.</summary>
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Shadows Property DropDownStyle As DropDownStyle

        Public Property Value As Object
            Get
                Dim item = TryCast(SelectedItem, ValueListItem)
                Return If(item Is Nothing, Text, item.DataValue)
            End Get
            Set(value As Object)
                For Each item As ValueListItem In Items
                    If Equals(item.DataValue, value) Then
                        SelectedItem = item
                        Return
                    End If
                Next
                SelectedIndex = -1
                Text = Convert.ToString(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Enum NumericType
        [Double]
        [Single]
    End Enum

End Namespace
