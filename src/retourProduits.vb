Public Class retourProduits
    ' The sales screen's menu sets Tag to the typeretour (INVENT, RET, RETDEF) before Show. It is
    ' kept at load, since setControl then stores the window's label id in Tag.
    Dim nature As typeretour

    Private Sub retourProduits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        nature = Me.Tag
        initRetourProduits(Me, nature)
    End Sub

    Private Sub btnCreer_Click(sender As Object, e As EventArgs) Handles btnCreer.Click
        Dim suffixe As String
        If nature = typeretour.INVENT Then
            ' decode splits the id on "_", so the inventory name must pass filtre.
            If Not filtre(TxtIdRetour.Text) Then
                TxtIdRetour.Focus()
                Exit Sub
            End If
            suffixe = TxtIdRetour.Text
            setZONE(txtQuantite.Text)
        Else
            suffixe = numeroRetour(nature)
        End If
        If creeRetourProduits(code(nature.ToString, suffixe), nature) Then initRetourProduits(Me, nature)
    End Sub

    Private Sub TxtCab_TextChanged(sender As Object, e As EventArgs) Handles TxtCab.TextChanged
        ' Same rule as the sales screen: for CLIENT GALERIE a barcode is complete at 13 characters;
        ' 12 starting with "00000" get a leading 0 when CAB0 is V (the nested call adds the line).
        If TxtCab.Text = "" Then Exit Sub
        If Lit_Parametres("CLIENT") = "GALERIE" Then
            If cab0 = "V" And TxtCab.Text.Length = 12 And TxtCab.Text.StartsWith("00000") Then
                TxtCab.Text = "0" & TxtCab.Text
                Exit Sub
            End If
            If TxtCab.Text.Length <> 13 Then Exit Sub
        End If
        remplirChampProduit(Me, TxtCab.Text)
        TxtCab.Text = ""
    End Sub

    Private Sub BtnManuel_Click(sender As Object, e As EventArgs) Handles BtnManuel.Click
        saisiemanuelle.Tag = retourSaisieManuel.RETOURPRODUIT
        saisiemanuelle.ShowDialog()
        TxtCab.Focus()
    End Sub

    Private Sub GridListeProduit_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles GridListeProduit.CellDoubleClick
        ' The header row has index -1.
        If e.RowIndex < 0 Then Exit Sub
        Inventaire_Retour_Ligne_Menu.Tag = e.RowIndex
        Inventaire_Retour_Ligne_Menu.ShowDialog()
    End Sub

    Private Sub selectZone_ValueChanged(sender As Object, e As EventArgs) Handles selectZone.ValueChanged
        gridZoneDisplay(Me)
    End Sub

    Private Sub btnSupLigne_Click(sender As Object, e As EventArgs) Handles btnSupLigne.Click
        SuprimerLignes(Me)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Sauvegarder(Me, nature)
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        ' The sheet shows the lines of the zone on screen.
        Sauvegarder(Me, nature)
        print(TxtIdRetour.Text, Me, selectZone.Value)
        impression_retour.Tag = nature
        impression_retour.ShowDialog()
    End Sub

    Private Sub btnValider_Click(sender As Object, e As EventArgs) Handles btnValider.Click
        ' impression_retour runs traitement (file, FTP, PDF, mail) for the validated document.
        Sauvegarder(Me, nature)
        valide(Me)
        print(TxtIdRetour.Text, Me)
        impression_retour.Tag = nature
        impression_retour.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btnAnnuler_Click(sender As Object, e As EventArgs) Handles btnAnnuler.Click
        annulerRetour(Me, TxtIdRetour.Text, nature)
        Me.Close()
    End Sub

    Private Sub btnQuitter_Click(sender As Object, e As EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub
End Class
