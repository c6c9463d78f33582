' Stand-in for the Crystal Reports runtime's CrystalDecisions.CrystalReports.Engine (report documents).
' A plain renderer: no .rpt layout or formula is loaded, so a report holds only the data and parameter
' values it is given, and CrystalReportViewer lists them.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property DataDefinition As New DataDefinition
        Friend Data As System.Data.DataTable

        Public Sub SetDataSource(ByVal dataTable As System.Data.DataTable)
            Data = dataTable
        End Sub

        ''' <summary>
        ''' Sets the named parameter, adding it the first time (no .rpt declares the parameters here).
        ''' </summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            Dim field As ParameterFieldDefinition = DataDefinition.ParameterFields.Find(Function(p) String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase))
            If field Is Nothing Then
                field = New ParameterFieldDefinition With {.Name = name}
                DataDefinition.ParameterFields.Add(field)
            End If
            field.Value = val
        End Sub
    End Class

    ''' <summary>
    ''' A report class names its embedded .rpt in ResourceName; the stand-in does not load it.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
    End Class

    ''' <summary>
    ''' The layout's sections; empty, as no layout is loaded.
    ''' </summary>
    Public Class ReportDefinition
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class Section
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New List(Of ParameterFieldDefinition)
    End Class

    Public Class ParameterFieldDefinition
        Implements CrystalDecisions.Shared.IParameterField

        Public Property Name As String
        Public Property Value As Object
    End Class

End Namespace
