' Stand-in for Crystal Reports: the report engine (documents, sections, parameters).
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Protected definition As ReportDefinition
        Protected data As DataDefinition
        Private dataSource As DataSet

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                If definition Is Nothing Then LoadDefinition()
                Return definition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                If data Is Nothing Then LoadDefinition()
                Return data
            End Get
        End Property

        ' A bare document defines no sections and no parameters.
        Protected Overridable Sub LoadDefinition()
            definition = New ReportDefinition
            data = New DataDefinition
        End Sub

        ''' <summary>
        ''' In this stub SetDataSource only stores the DataSet and nothing reads it, unlike Crystal
        ''' Reports, which binds the data to the report's tables.
        ''' </summary>
        Public Sub SetDataSource(dataSet As DataSet)
            dataSource = dataSet
        End Sub

        ' Parameter names match without regard to case.
        Public Sub SetParameterValue(name As String, value As Object)
            For Each field As IParameterField In DataDefinition.ParameterFields
                If String.Equals(field.Name, name, StringComparison.OrdinalIgnoreCase) Then
                    field.Value = value
                    Return
                End If
            Next
            Throw New ArgumentException("The report defines no parameter named " & name & ".", "name")
        End Sub
    End Class

    ' A report whose definition is embedded in the assembly of its own type.
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
        Public Overridable Property NewGenerator As Boolean
        Public Overridable Property FullResourceName As String

        ' The resource holds a line a section, the line [Parameters], then a line a parameter.
        Protected Overrides Sub LoadDefinition()
            MyBase.LoadDefinition()
            Dim parameters As Boolean = False
            ' In this stub the embedded resource is read as plain text lines, unlike Crystal
            ' Reports, which loads a compiled report file from it.
            Using reader As New System.IO.StreamReader(Me.GetType().Assembly.GetManifestResourceStream(FullResourceName))
                Do While reader.Peek() >= 0
                    Dim line As String = reader.ReadLine()
                    If line = "[Parameters]" Then
                        parameters = True
                    ElseIf parameters Then
                        data.ParameterFields.Add(New ParameterField(line))
                    Else
                        definition.Sections.Add(New Section(line))
                    End If
                Loop
            End Using
        End Sub
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New List(Of IParameterField)
    End Class

    Public Class Section
        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name As String
    End Class

    Friend Class ParameterField
        Implements IParameterField

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property Name As String Implements IParameterField.Name
        Public Property Value As Object Implements IParameterField.Value
    End Class

End Namespace
