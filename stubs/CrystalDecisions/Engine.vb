' Stand-in for the Crystal Reports runtime (CrystalDecisions.CrystalReports.Engine), not the real engine:
' it renders nothing. A report's layout is read from its embedded resource, one parameter name a line,
' and every layout has the five standard sections.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Global.System.ComponentModel.Component

        Private definition As ReportDefinition
        Private dataDef As DataDefinition

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                LoadLayout()
                Return definition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                LoadLayout()
                Return dataDef
            End Get
        End Property

        ''' <summary>
        ''' Opens the layout; a report document without one cannot load.
        ''' </summary>
        Friend Overridable Function OpenLayout() As Global.System.IO.Stream
            Return Nothing
        End Function

        ''' <summary>
        ''' This stub reads the layout as plain text, one parameter name a line, with blank lines
        ''' skipped, and always builds the same five sections; the real engine parses the binary
        ''' .rpt format and gives the sections and parameters that format defines.
        ''' </summary>
        Private Sub LoadLayout()
            If definition IsNot Nothing Then Return
            Dim stream As Global.System.IO.Stream = OpenLayout()
            If stream Is Nothing Then
                Throw New Global.System.IO.FileNotFoundException("Load report failed: the report layout was not found.")
            End If
            Dim names As New Global.System.Collections.Generic.List(Of Global.CrystalDecisions.Shared.IParameterField)
            Using reader As New Global.System.IO.StreamReader(stream)
                Dim line As String = reader.ReadLine()
                Do While line IsNot Nothing
                    If line.Trim() <> "" Then names.Add(New Global.CrystalDecisions.Shared.ParameterField(line.Trim()))
                    line = reader.ReadLine()
                Loop
            End Using
            dataDef = New DataDefinition(names)
            definition = New ReportDefinition()
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String

        Friend Overrides Function OpenLayout() As Global.System.IO.Stream
            Return Me.GetType().Assembly.GetManifestResourceStream(FullResourceName)
        End Function
    End Class

    Public Class ReportDefinition
        Private ReadOnly list As New Global.System.Collections.Generic.List(Of Section)

        Friend Sub New()
            For i As Integer = 1 To 5
                list.Add(New Section("Section" & i))
            Next
        End Sub

        Public ReadOnly Property Sections() As Global.System.Collections.ObjectModel.ReadOnlyCollection(Of Section)
            Get
                Return list.AsReadOnly()
            End Get
        End Property
    End Class

    Public Class Section
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Name() As String
    End Class

    Public Class DataDefinition
        Private ReadOnly list As Global.System.Collections.Generic.List(Of Global.CrystalDecisions.Shared.IParameterField)

        Friend Sub New(ByVal fields As Global.System.Collections.Generic.List(Of Global.CrystalDecisions.Shared.IParameterField))
            list = fields
        End Sub

        Public ReadOnly Property ParameterFields() As Global.System.Collections.ObjectModel.ReadOnlyCollection(Of Global.CrystalDecisions.Shared.IParameterField)
            Get
                Return list.AsReadOnly()
            End Get
        End Property
    End Class

End Namespace
