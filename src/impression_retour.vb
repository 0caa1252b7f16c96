''' <summary>
''' Prepares and shows a return report in the viewer. It loads the ETAT_RET table into the report,
''' then sets the nature, return id and store name parameters; the id comes from the id box on
''' retourProduits. It then reads the header of that return, and only when exactly one header row
''' comes back does it set the document state and possibly run traitement.
''' </summary>
Public Class impression_retour

    Private Sub impression_retour_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed


    End Sub

    Private Sub impression_retour_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim report As New CrystalReport1
        Dim typeretour As typeretour
        Dim idretour As String
        ' The caller must put a typeretour value in Tag before the form loads, because it is cast
        ' here.
        typeretour = Me.Tag
        idretour = retourProduits.TxtIdRetour.Text
        Dim etatDocument As String

        Dim taEnTeteRetour As New pointageDataSetTableAdapters.retour_enteteTableAdapter()
        Dim dtEnTeteRetour As pointageDataSet.retour_enteteDataTable

        Dim drEnTeteRetour As pointageDataSet.retour_enteteRow

        'Utilise adapter et la DATATABLE pour impression ETAT_RET 
        Dim taRet As New pointageDataSetTableAdapters.ETAT_RETTableAdapter

        Dim dtRet As New pointageDataSet.ETAT_RETDataTable

        taRet.Fill(dtRet)


        'Donne a rapport la DATATABLE correspondant a ETAT_RET Ready
        report.SetDataSource(dtRet)

        'Relie Rapport a Feuille Impression retour
        CrystalReportViewer1.ReportSource = report

        'peuple parametres rapport Ready
        report.SetParameterValue(report.Parameter_NATURE.ParameterFieldName(), (typeretour.ToString))
        report.SetParameterValue(report.Parameter_id.ParameterFieldName(), (idretour))
        report.SetParameterValue(report.Parameter_nomclient.ParameterFieldName(), (lit_Parametres("magasin")))
        'test pour déterminer declenchement traitement.
        dtEnTeteRetour = taEnTeteRetour.GetEnvoyer(idretour)


        ' With zero or several header rows, the etat parameter is never set and traitement does
        ' not run.
        If dtEnTeteRetour.Rows.Count = 1 Then  '>=1 pour etats provisoires sauf pratique
            drEnTeteRetour = dtEnTeteRetour.Rows(0)

            ' Only envoye = 1 counts as validated and passes the report, id and type to
            ' traitement. Any other value shows "en cours" without calling it.
            If drEnTeteRetour.envoye = 1 Then
                etatDocument = "validé"
                report.SetParameterValue(report.Parameter_etat.ParameterFieldName(), (etatDocument))
                traitement(report, idretour, typeretour)

            Else
                etatDocument = "en cours"
                report.SetParameterValue(report.Parameter_etat.ParameterFieldName(), (etatDocument))

            End If

        End If

    End Sub
End Class
