' Plain stand-in for the Crystal Reports Windows Forms viewer, used for runs on this machine: shows the rendered report as read-only text
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Private ReadOnly texte As New Global.System.Windows.Forms.TextBox With {
            .Name = "texte", .Multiline = True, .ReadOnly = True,
            .ScrollBars = Global.System.Windows.Forms.ScrollBars.Both, .WordWrap = False,
            .Dock = Global.System.Windows.Forms.DockStyle.Fill}
        Private WithEvents rapport As ReportDocument

        Public Property ActiveViewIndex As Integer
        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String

        Public Sub New()
            Controls.Add(texte)
        End Sub

        Public Property ReportSource As Object
            Get
                Return rapport
            End Get
            Set(ByVal value As Object)
                ' Only a ReportDocument works here, while Crystal's viewer also accepts a report
                ' file path given as a string.
                rapport = value
                Afficher()
            End Set
        End Property

        Private Sub Afficher() Handles rapport.Changed
            texte.Text = If(rapport Is Nothing, "", rapport.Render())
        End Sub
    End Class

End Namespace
