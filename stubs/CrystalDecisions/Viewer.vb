' Stand-in for the Crystal Reports runtime's report viewer control (CrystalDecisions.Windows.Forms). It
' lists the report's data rows in a grid under a heading of its parameters; no layout is drawn.
Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Friend ReadOnly Grid As New System.Windows.Forms.DataGridView With {.Dock = System.Windows.Forms.DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}
        Private ReadOnly heading As New System.Windows.Forms.Label With {.Dock = System.Windows.Forms.DockStyle.Top, .AutoSize = False, .Height = 40, .Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)}
        Private source As CrystalDecisions.CrystalReports.Engine.ReportDocument

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(heading)
        End Sub

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                heading.Text = ""
                For Each p As CrystalDecisions.CrystalReports.Engine.ParameterFieldDefinition In source.DataDefinition.ParameterFields
                    heading.Text &= p.Name & ": " & CStr(p.Value) & "   "
                Next
                Grid.DataSource = source.Data
            End Set
        End Property
    End Class

End Namespace
