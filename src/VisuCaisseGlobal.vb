' Form that shows till totals, in a full mode and a view-only mode chosen by its Tag. On load it
' copies the Tag into _tag, then runs initVisuCaisseGlobal and initDataCaisseGlobal in that order.
' The close button uses _tag to decide whether to open impression_ticket and call sendlog before
' closing, and the detail button opens DetailCaisse as a modal dialog.
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class VisuCaisseGlobal
    Dim _tag As String

    Private Sub VisuCaisseGlobal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Me.Tag must be set before the form is shown; if it stays Nothing, _tag becomes Nothing,
        ' which VB compares as "", so the check in btnCloture_Click is true.
        _tag = Me.Tag

        initVisuCaisseGlobal()
        initDataCaisseGlobal()


    End Sub

    Private Sub btnCloture_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloture.Click
        ' When _tag is "VISU", no ticket dialog opens and no log is sent; the form just closes.
        If _tag <> "VISU" Then

            ' The Tag is set before ShowDialog so that impression_ticket can read "quit" while it
            ' runs.
            impression_ticket.Tag = "quit"
            impression_ticket.ShowDialog()

            utilitaires.sendlog()
        End If
        Me.Close()
        Application.DoEvents()
    End Sub

    Private Sub btndetail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btndetail.Click
        DetailCaisse.ShowDialog()
    End Sub


    Private Sub articlesVendus_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles articlesVendus.TextChanged

    End Sub

    Private Sub montantvendus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles montantvendus.TextChanged

    End Sub

    Private Sub lblMontantvendus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMontantvendus.Click

    End Sub

    Private Sub ArticleRetour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArticleRetour.TextChanged

    End Sub
End Class
