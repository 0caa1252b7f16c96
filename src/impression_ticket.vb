Imports CrystalDecisions.Shared
Public Class impression_ticket

    Private Sub impression_ticket_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim report As New tickets
        Dim fichier As String = Nothing

        ' A lancer avant la premiere utilisation de DetailCaisse
        initDataCaisseDetail(DetailCaisse)

        report.SetDataSource(DetailCaisse.PointageDataSet.ventescompletes.DefaultView)
        'Relie Rapport a Form_impression
        visu_ticket.ReportSource = report

        'cf aide crystal reports, Passer des paramètres à une vue de rapport
        report.SetParameterValue(report.Parameter_nommagasin.ParameterFieldName(), (lit_Parametres("MAGASIN")))
        Try
            ' Only a closing call (Tag "quit") writes the PDF; any other Tag only shows the
            ' preview.
            If Me.Tag = "quit" Then

                ' One file per day in the ftpRetourLocal folder, named from year, month and day; a
                ' second closing that day targets the same name.
                fichier = getvaleur("ftpRetourLocal") & "\" & Now.Year & i2s(Now.Month, 2) & i2s(Now.Day, 2) & ".pdf"
                report.ExportToDisk(ExportFormatType.PortableDocFormat, fichier)
            End If

        Catch ex As Exception
            ErrBB(CodeMessage.FichierCreationNOK, ApplicationAction.FIN, ftpAction.WRITEFILE, "", "", "envoi du fichier PDF de fermeture de caisse", ex, True, NiveauLOG.UN)

        End Try
    End Sub

    Private Sub visu_ticket_Load(sender As Object, e As EventArgs) Handles visu_ticket.Load

    End Sub
End Class
