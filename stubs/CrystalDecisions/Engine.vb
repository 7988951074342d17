' Plain stand-in for the Crystal Reports runtime (a report renderer, not rebuilt). A report holds
' the sections, report objects and parameters that the program uses, and Export writes them, at the
' chosen file name, as a plain UTF-8 text listing instead of a rendered document.
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public Overridable Property ResourceName As String
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property ExportOptions As New ExportOptions

        ''' <summary>
        ''' Any name is accepted in this stub and replaces an earlier value of that name, whereas
        ''' the real ReportDocument rejects a name that is not a parameter of the loaded layout.
        ''' </summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            DataDefinition.Fields.RemoveAll(Function(field) field.Name = name)
            DataDefinition.Fields.Add(New ParameterField(name, value))
        End Sub

        Public Sub Export()
            Dim listing As New System.Text.StringBuilder()
            listing.AppendLine("Layout: " & ResourceName)
            For Each field As IParameterField In DataDefinition.Fields
                listing.AppendLine("Parameter " & field.Name & ": " & Convert.ToString(field.Value))
            Next
            For Each section As Section In ReportDefinition.AllSections.Values
                For Each item As KeyValuePair(Of String, ReportObject) In section.Objects
                    listing.AppendLine("Object " & item.Key & ": Top " & item.Value.Top & ", Width " & item.Value.Width & ", Suppressed " & item.Value.ObjectFormat.EnableSuppress)
                Next
            Next
            Dim destination As DiskFileDestinationOptions = ExportOptions.DestinationOptions
            System.IO.File.WriteAllText(destination.DiskFileName, listing.ToString(), New System.Text.UTF8Encoding(False))
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class ReportDefinition
        Friend ReadOnly AllSections As New SortedDictionary(Of Integer, Section)

        Public ReadOnly Property Sections(ByVal index As Integer) As Section
            Get
                ' A missing index creates an empty section here on first use, unlike the real
                ' section collection, which holds only the sections of the loaded layout.
                If Not AllSections.ContainsKey(index) Then AllSections(index) = New Section
                Return AllSections(index)
            End Get
        End Property
    End Class

    Public Class Section
        Friend ReadOnly Objects As New Dictionary(Of String, ReportObject)

        Public ReadOnly Property ReportObjects(ByVal name As String) As ReportObject
            Get
                If Not Objects.ContainsKey(name) Then Objects(name) = New ReportObject
                Return Objects(name)
            End Get
        End Property
    End Class

    Public Class ReportObject
        Public Property Top As Integer
        Public Property Width As Integer
        Public ReadOnly Property ObjectFormat As New ObjectFormat
    End Class

    Public Class ObjectFormat
        Public Property EnableSuppress As Boolean
    End Class

    Public Class DataDefinition
        Friend ReadOnly Fields As New List(Of IParameterField)

        Public ReadOnly Property ParameterFields(ByVal index As Integer) As IParameterField
            Get
                Return Fields(index)
            End Get
        End Property
    End Class

    Friend Class ParameterField
        Implements IParameterField

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub

        Public ReadOnly Property Name As String Implements IParameterField.Name
        Public ReadOnly Property Value As Object Implements IParameterField.Value
    End Class

End Namespace
