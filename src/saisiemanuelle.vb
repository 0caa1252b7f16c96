' Lets the user pick a product by reference, size and colour, looks that combination up in the
' produits table, and sends the matching row's cab back to the form that opened it. The caller
' must set Tag to a retourSaisieManuel value before showing the form, because Load reads it to
' choose the destination.
Imports System.Data.SqlClient

Public Class saisiemanuelle
    ''' <summary>
    ''' BtnOK_Click uses this to write into saisie.cab or retourProduits.TxtCab; any other value
    ''' writes nowhere.
    ''' </summary>
    Dim retour As globals.retourSaisieManuel
    Private Sub saisiemanuelle_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        retour = Me.Tag()
        initVisuSaisieManuelle(Me)
        initdataSaisieManuelle(Me)
    End Sub

    Private Sub btnQuitter_Click(sender As System.Object, e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Entering the reference list clears all three choices and disables size and colour, so each
    ''' new reference starts a fresh selection.
    ''' </summary>
    Private Sub Reference_GotFocus(sender As Object, e As EventArgs) Handles Reference.GotFocus
        Taille.Enabled = False
        Couleur.Enabled = False
        Taille.SelectedIndex = -1
        Couleur.SelectedIndex = -1
        Reference.SelectedIndex = -1
    End Sub

    Private Sub Reference_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Reference.SelectedIndexChanged
        InitDimensionSaisieManuelle(Me, Reference.Text)
    End Sub

    Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles BtnOK.Click
        Dim ta As New pointageDataSetTableAdapters.produitsTableAdapter
        Dim tb As New pointageDataSet.produitsDataTable
        Dim lg As pointageDataSet.produitsRow = Nothing
        Dim ref As String = Reference.Text
        Dim tai As String = Taille.Text
        Dim coul As String = Couleur.Text

        ' Only the reference selection is checked; size and colour are passed as their current
        ' text, which may be empty.
        If Not Reference.SelectedIndex = -1 Then
            Try
                ta.GetCab(tb, ref, tai, coul)
            Catch ex As Exception
                ErrBB(CodeMessage.majBDDNOK, ApplicationAction.ENCOURS, ftpAction.LITREC, "", "", "saisie manuelle  (recherche produits)", ex, True, NiveauLOG.ZERO)
            End Try
            If tb.Rows.Count = 0 Then
                affirmation("la reference " & ref & "n'existe pas avec la taille " & tai & " et la couleur " & coul)
                Exit Sub
            ElseIf tb.Rows.Count > 1 Then
                ErrBB(CodeMessage.recherchebddNOK, ApplicationAction.ENCOURS, ftpAction.LITREC, "", "", "Saisie manuelle (plusieurs enregistrements pour un sku)", Nothing, True, NiveauLOG.ZERO)
            Else
                lg = tb.Rows(0)
                ' The form closes before the value is written to the caller.
                Close()
                If retour = globals.retourSaisieManuel.SAISIE Then
                    saisie.cab.Text = lg.cab
                ElseIf retour = globals.retourSaisieManuel.RETOURPRODUIT Then
                    retourProduits.TxtCab.Text = lg.cab
                End If
            End If
        Else
            affirmation("il faut sélectionner une référence, une taille et une couleur")
        End If
    End Sub
End Class
