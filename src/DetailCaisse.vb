''' <summary>
''' Sets up the form's display and then its data on load, both through utilitaires, and hands the
''' Ventescompletes grid to utilitaires for deletion. Printing opens impression_ticket as a modal
''' dialog.
''' </summary>
Public Class DetailCaisse
    Private Sub DetailCaisse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        utilitaires.initVisuCaisseDetail(Me)
        utilitaires.initDataCaisseDetail(Me)
    End Sub

    Private Sub btnSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupprimer.Click
        utilitaires.deletevisucaissedetail(Me, Ventescompletes)
    End Sub

    Private Sub btnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub


    Private Sub BtnImprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImprimer.Click
        ' Clearing Tag first stops a value left on the shared default form instance from an
        ' earlier opening from carrying into this print.
        My.Forms.impression_ticket.Tag = Nothing
        My.Forms.impression_ticket.ShowDialog()
    End Sub


    Private Sub Ventescompletes_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Ventescompletes.CellContentClick

    End Sub
End Class
