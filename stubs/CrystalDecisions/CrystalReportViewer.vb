' Stand-in for Crystal Reports: the report viewer, which shows the report as text.
Namespace CrystalDecisions.Windows.Forms

    ' Shows each parameter of the report with its value, one a line, in the report's order.
    Public Class CrystalReportViewer
        Inherits TextBox

        Private source As Object

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Both
        End Sub

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                Dim lines As New List(Of String)
                For Each field As IParameterField In DirectCast(value, ReportDocument).DataDefinition.ParameterFields
                    lines.Add(field.Name & ": " & field.Value)
                Next
                Text = String.Join(vbCrLf, lines)
            End Set
        End Property
    End Class

End Namespace
