Imports WindowsApplication1.globals
Imports WindowsApplication1.utilitaires
Imports WindowsApplication1.varglobale


Public Class saisie

    Private Sub saisie_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    Private Sub saisie_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' While the register is open, closing needs confirmation; answering No keeps the form
        ' open.
        If (CaisseOuverte) Then
            'si une caisse est ouverte, il faut la fermer
            If question(lit_libelle(50020)) = MsgBoxResult.Yes Then
                e.Cancel = False
            Else
                e.Cancel = True
            End If
        End If
    End Sub


    Private Sub saisie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' initialise la librairie de WS

        InitLib(errmes)

        ' initialise le feu
        affichefeu(globals.feu.VERT)
        'initalise les Parametres 
        initParametres()
        ' initalise les paramétres ftp
        lit_FTP_CNX(globals.ftpUser, globals.ftpPwd, globals.ftpHost, globals.ftpDownload, globals.ftpDownloadBack, globals.ftpUpLoad, globals.ftpRemoteTestFile, globals.ftpLocalTestFile, globals.ftpCibleLocal)
        'initialise les libelles 
        initLibelleMain()

        ' Shown before loading so the form is visible under the wait cursor during the download.
        Me.Show()

        ' initialise les produits en memoire si pas pass en automatique
        If ouvreCaisse() Then
            ' A register opening refreshes data before loading products. A failed download turns
            ' the light red, but products are still loaded.
            Me.UseWaitCursor = True
            If Not majdata(ftp_acces) Then
                affichefeu(globals.feu.ROUGE)
            End If
            initProduits(Me)
            affirmation(lit_libelle(50023))
            AfficheMessage(lit_libelle(50014), 0)
            Me.UseWaitCursor = False

        Else
            initProduits(Me)
            'on regarde si les ftp acces sont ok
            If Not testftp(ftp_acces) Then
                affichefeu(globals.feu.ROUGE)
            End If
        End If
        ' debloque les boutons
        cab.ReadOnly = False
        ' The designer starts these disabled, so nothing can be scanned before the product data is
        ' in memory.
        cab.Enabled = True
        btncloture.Enabled = True
        encours.Enabled = True
        Me.chkretour.Enabled = True
        Me.BtnManuel.Enabled = True
        cab.Focus()


    End Sub

    Private Sub cab_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cab.LostFocus
        Dim r_produit As pointageDataSet.produitscompletsRow = Nothing
        Dim r_prix As pointageDataSet.prix_venteRow
        Dim ventesadapter As New WindowsApplication1.pointageDataSetTableAdapters.ventesTableAdapter
        Dim promoAdapter As New WindowsApplication1.pointageDataSetTableAdapters.promotionsTableAdapter
        Dim evtdt As New pointageDataSet.promotionsDataTable
        Dim exceptionadapter As New WindowsApplication1.pointageDataSetTableAdapters.promotions_exceptionsTableAdapter
        Dim exceptiondt As New pointageDataSet.promotions_exceptionsDataTable
        Dim produitsAdapter As New WindowsApplication1.pointageDataSetTableAdapters.produitscompletsTableAdapter
        Dim produitsDt As New pointageDataSet.produitscompletsDataTable
        Dim signe As Integer

        Dim currentprix As String = Nothing

        Dim pv As Decimal = 0, evt_en_cours As String, cab1 As String = Nothing, codelibelle As String = Nothing

        Dim evtsolde As Boolean = False

        Dim code_magasin As String

        ' Also stops the nested call that follows cab.Text being cleared.
        If cab.Text = "" Then Exit Sub
        cab1 = cab.Text

        'on cherche le produit dans la table des produits
        produitsAdapter.FillCAB(produitsDt, cab1)

        ' Only a single match counts; zero or several rows are treated as an unknown barcode.
        If produitsDt.Count = 1 Then
            r_produit = produitsDt(0)
        End If

        If r_produit Is Nothing Then

            'cas des produit inconnu
            'demande d'ajout dans la table produit ? (ultérieur)
            'on positionne les champs


            description.Text = "code barre inconnu"
            ' The unknown code stays visible here while the input box is emptied.
            cabfixe.Text = cab1
            taille.Text = ""
            couleur.Text = ""
            Reference.Text = ""
            cab.Text = ""
            libellepromo.Text = ""
            indexvente.Text = ""
            libellepromo.Visible = False
            prix.Text = ""
            indexvente.Text = ""
            Prixsolde.Visible = False
            Prixsolde.Enabled = False
            indexvente.Text = ""
            cab.Focus()
            Exit Sub

        End If



        ' ici on a trouvé un produit
        Beep()
        ' Reset on every product found, so the colour only shows a return for the latest scan.
        chkretour.ForeColor = Color.FromName(Lit_Parametres("RETOUR_INACTIF"))
        prix.Text = ""

        cabfixe.Text = r_produit.cab
        Reference.Text = r_produit.reference
        description.Text = r_produit.description
        taille.Text = r_produit.code_taille + " - " + r_produit.taille
        indexvente.Text = ""
        couleur.Text = r_produit.code_couleur + " - " + r_produit.couleur
        libellepromo.Text = ""
        libellepromo.Visible = False
        Prixsolde.Visible = False

        'Ici il faut savoir si on est en soldes/ promo ou pas pour :
        'afficher le prix de vente barré et le prix soldes pour le mode ou la promo est appliqué
        'et le prix de vente normal pour les autres
        'le prix normal etant celui du tarif jusqu'à changement par les equipes

        code_magasin = Lit_Parametres("magasin")


        ' Exceptional promotions for today and this shop are tried first. The first event with a
        ' price wins: reference and barcode, then barcode alone, then reference alone, then the
        ' exception query.
        exceptionadapter.FillBydate(exceptiondt, Now.Date, code_magasin)
        For k As Integer = 0 To exceptiondt.Rows.Count - 1

            evt_en_cours = exceptiondt.Rows(k)("code_evenement")
            'on va chercher si il y a un prix de solde dans la table des prix, si oui , on l'affiche
            promoAdapter.FillBycode_evenement(evtdt, evt_en_cours)
            codelibelle = "Promo Exceptionnelle"
            ' alors on cherche le prix 
            'on regarde d'abord avec la reference et le cab reference du produit à pointer

            r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, Reference.Text, cabfixe.Text, code_magasin)
            ' Find matches the key exactly on the in-memory prix_vente table. An empty string in a
            ' key column only matches rows stored with an empty value there, which stand for a
            ' price valid for any reference, barcode or shop.
            If Not r_prix Is Nothing Then
                Prixsolde.Text = r_prix.prix_vente
                currentprix = Prixsolde.Text
                Prixsolde.Visible = True
                libellepromo.Text = codelibelle
                libellepromo.Visible = True
                evtsolde = True
                Exit For

            End If



            If r_prix Is Nothing Then r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, "", cabfixe.Text, code_magasin)
            If Not r_prix Is Nothing Then
                Prixsolde.Text = r_prix.prix_vente
                currentprix = Prixsolde.Text
                Prixsolde.Visible = True
                libellepromo.Text = codelibelle
                libellepromo.Visible = True
                evtsolde = True
                Exit For
            End If


            If r_prix Is Nothing Then

                r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, Reference.Text, "", code_magasin)
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    libellepromo.Text = codelibelle
                    libellepromo.Visible = True
                    evtsolde = True
                    Exit For

                End If
            End If


            'on doit chercher dans la table des exceptions
            If r_prix Is Nothing Then

                Dim exceptionprixadapter As New WindowsApplication1.pointageDataSetTableAdapters.prix_venteTableAdapter
                Dim exceptionprixdt As New pointageDataSet.prix_venteDataTable
                exceptionprixadapter.FillBy_exception(exceptionprixdt, std_tarif, evt_en_cours, Reference.Text)
                If exceptionprixdt.Rows.Count > 0 Then r_prix = exceptionprixdt.Rows(0)
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    libellepromo.Text = codelibelle
                    libellepromo.Visible = True
                    evtsolde = True
                    Exit For
                End If
            End If

        Next k

        ' Ordinary promotions are only searched when no exceptional price was found. They go from
        ' the most specific key (reference, barcode, shop) to the most generic (reference alone),
        ' and the first match ends the search.
        If Not evtsolde Then
            'meme traitement avec les promos
            promoAdapter.Fill(evtdt, Now.Date)
            For k As Integer = 0 To evtdt.Rows.Count - 1
                evt_en_cours = evtdt.Rows(k)("code_evenement")
                'on va chercher si il y a un prix de solde dans la table des prix, si oui , on l'affiche
                codelibelle = evtdt.Rows(k)("libelle_evenement")
                'on cherche d'abord avec le produit cab reference magasin

                r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, Reference.Text, cabfixe.Text, code_magasin)
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    evtsolde = True
                    libellepromo.Text = codelibelle
                    libellepromo.Visible = True
                    Exit For
                End If
                'on fait les autres cas

                r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, Reference.Text, cabfixe.Text, "")
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    libellepromo.Text = codelibelle
                    libellepromo.Visible = True
                    evtsolde = True
                    Exit For
                End If

                r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, Reference.Text, "", code_magasin)
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    libellepromo.Text = codelibelle
                    evtsolde = True
                    libellepromo.Visible = True
                    Exit For
                End If
                r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, "", cabfixe.Text, code_magasin)
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    libellepromo.Text = codelibelle
                    evtsolde = True
                    libellepromo.Visible = True
                    Exit For
                End If
                r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, "", cabfixe.Text, "")
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    libellepromo.Text = codelibelle
                    libellepromo.Visible = True
                    evtsolde = True
                    Exit For
                End If
                'on cherche le prix sans magasin, sans cabfixe, pour le produit
                r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, evt_en_cours, Reference.Text, "", "")
                If Not r_prix Is Nothing Then
                    Prixsolde.Text = r_prix.prix_vente
                    currentprix = Prixsolde.Text
                    Prixsolde.Visible = True
                    libellepromo.Text = codelibelle
                    libellepromo.Visible = True
                    evtsolde = False
                    Exit For
                End If

            Next
        End If

        ' The standard price uses std_evenement and no shop: first reference and barcode, then
        ' reference alone. Either way a promotional price found above is kept.
        r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, std_evenement, Reference.Text, cabfixe.Text, "")

        If Not r_prix Is Nothing Then

            prix.Text = r_prix.prix_vente
            If currentprix = "0" Or currentprix Is Nothing Then currentprix = prix.Text
            GoTo afficheprix
        ElseIf r_prix Is Nothing Then
            ' sans magasin
            r_prix = PointageDataSet.prix_vente.FindBycode_tarifcode_evenement_promoreference_produitcabcode_magasin(std_tarif, std_evenement, Reference.Text, "", "")
            If Not r_prix Is Nothing Then
                prix.Text = r_prix.prix_vente
                ' A promotional price found above is kept; the standard price is recorded only
                ' when no promotion gave one or it gave "0".
                If currentprix = "0" Or currentprix Is Nothing Then currentprix = prix.Text

            Else
                ' This text is tested below to refuse recording the sale.
                prix.Text = "prix standard inconnu"

            End If
        End If

afficheprix:

        ' Only the label holding the price in force is enabled.
        If (Prixsolde.Visible) Then
            Prixsolde.Enabled = True
            prix.Enabled = False
        Else
            prix.Enabled = True
        End If



        'on veut savoir si la case coche est cochée pour savoir si c'est un retour de produits
        If Me.chkretour.Checked = True Then
            'il s'agit d'un retour
            signe = -1

            chkretour.ForeColor = Color.FromName(Lit_Parametres("RETOUR_ACTIF"))
            ' Unchecking makes the return apply to one scan only.
            chkretour.Checked = False
        Else
            signe = 1
        End If

        'verifiez que le prix est bien inscrit

        If prix.Text <> "" Then
            'enregistrement de la vente dans la table des ventes
            'affichage de la vente à l'utilisateur
            'effacement de la case de saisie du code barre

            'suppression de l'ancien prix
            'enregistrement du nouveau prix
            If change_prix = "V" Then Me.Btnchangeprix.Visible = True

            ' A zero or unknown price records nothing, but the barcode box is still cleared for
            ' the next scan.
            If prix.Text = "0" Or prix.Text = "prix standard inconnu" Then
                MsgBox("le  prix de vente est égal à zéro" + vbNewLine + "La vente n'est pas enregistrée", MsgBoxStyle.Exclamation, "Erreur de prix")
            Else
                ' The implicit String-to-Decimal conversion follows the current culture, so a dot
                ' separator is turned into a comma first, e.g. "12.50" becomes "12,50", read as
                ' 12.5 with a comma-decimal culture.
                pv = currentprix.Replace(".", ",")
                ventesadapter.Insert(cab.Text, Now, signe, 0, globals.caisse, pv)
                ' The id of the row just inserted is kept so Btnchangeprix can update that sale
                ' instead of adding a new one.
                indexvente.Text = ventesadapter.Indexvente
            End If
            ' Clearing the box raises TextChanged, which calls back into this handler; the
            ' empty-text check at the top ends that nested call.
            cab.Text = ""
            cab.Focus()
        End If

    End Sub

    ''' <summary>
    ''' For GALERIE the lookup waits for a full 12 or 13 character code. Other clients trigger it on
    ''' every change, so the first character typed by hand is already looked up and, if unknown,
    ''' cleared.
    ''' </summary>
    Private Sub cab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cab.TextChanged


        Dim codebarre As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        Dim client As String = globals.parametres.FindBychamp("CLIENT").valeur

        Select Case client

            Case "GALERIE"
                If codebarre.Text.Length < 12 Then Exit Sub
                ' Assigning Text raises TextChanged again. The nested call, now with 13
                ' characters, runs the lookup and clears the box, so the call on the next line
                ' finds an empty box and returns at once.
                If globals.cab0 = "V" And codebarre.Text.Length = 12 And codebarre.Text.Substring(0, 5) = "00000" Then
                    'on ajoute le premier chiffre
                    codebarre.Text = "0" & codebarre.Text
                    cab_LostFocus(sender, e)
                Else
                    If codebarre.Text.Length = 13 Then
                        cab_LostFocus(sender, e)
                    End If
                End If

            Case Else
                cab_LostFocus(sender, e)
        End Select
    End Sub

    Private Sub btnstartstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' End stops the process at once, so the open-register check in FormClosing does not run.
    ''' </summary>
    Private Sub btnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub feu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles feu.Click
        erreur.ShowDialog()

    End Sub

    Private Sub description_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles description.Click

    End Sub

    Private Sub taille_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taille.Click

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        affichefeu(globals.feu.VERT)
    End Sub

    Private Sub menuoptions_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If getvaleur("OUVERT") = "0" Then
            ' la caisse est ouverte, on ne peut pas arreter/redemarrer 
            e.Cancel = True
        End If
    End Sub

    Private Sub ChargementProduitsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.UseWaitCursor = True
        If Not majdata(False) Then
            affichefeu(globals.feu.ROUGE)
        End If
        Me.UseWaitCursor = False

    End Sub

    Private Sub TransfertVentesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.UseWaitCursor = True
        If Not buildventes() Then
            affichefeu(globals.feu.ROUGE)
        End If
        Me.UseWaitCursor = False

    End Sub

    Private Sub lblCouleur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCouleur.Click

    End Sub

    Private Sub encours_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles encours.Click
        VisuCaisseGlobal.Tag = "VISU"
        VisuCaisseGlobal.ShowDialog()

        cab.Focus()

    End Sub

    Private Sub BtnManuel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnManuel.Click

        'appel du ctrl Form de saisie manuelle 
        saisiemanuelle.Tag = retourSaisieManuel.SAISIE
        saisiemanuelle.ShowDialog()

        cab.Focus()
    End Sub

    Private Sub ActionMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ActionMenu.Opening

    End Sub

    Private Sub Descente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Descente.Click
        'on setup la caisse
        If Not majdata(True) Then
            affichefeu(globals.feu.ROUGE)
        End If
    End Sub

    Private Sub remontes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles remontes.Click

        'on teste le ftp    
        If ftp_acces Then

            'on charge les fichiers de ftp
            If Not buildventes() Then affichefeu(globals.feu.ROUGE)

            information.Text = "remontée vers le ftp des autres fichiers ..."

            If Not sendallFileFTP() Then
                affichefeu(globals.feu.ROUGE)
            End If

        End If

    End Sub

    Private Sub lblcabfixe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblcabfixe.Click

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblPrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrix.Click

    End Sub

    Private Sub lblTaille_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTaille.Click

    End Sub

    Private Sub couleur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles couleur.Click

    End Sub

    Private Sub Prixsolde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prixsolde.Click

    End Sub

    Private Sub prix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prix.Click

    End Sub

    Private Sub cabfixe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cabfixe.Click

    End Sub

    Private Sub Reference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reference.Click

    End Sub

    Private Sub btncloture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncloture.Click

        If CaisseOuverte Then
            'on demande confirmation de la cloture
            If question(lit_libelle(50019)) = MsgBoxResult.No Then
                'l'utilisateur ne veut pas cloturer la caisse
                cab.Focus()
                Exit Sub

            Else
                ' The Tag selects the dialog's mode: "cloture" here, "VISU" for viewing takings.
                VisuCaisseGlobal.Tag = "cloture"
                VisuCaisseGlobal.ShowDialog()
                FermeCaisse()

                ' Sales are sent after the register is closed. If the sending fails, the user is
                ' only warned and the form still closes.
                If Not buildventes() Then
                    affirmation(" il a éte imposssible de se connecter au serveur FTP." + vbNewLine + " Si cela se produit depuis plusieurs jours, il faut prendre contact avec le support technique")
                End If

                Me.Close()

            End If
        End If

    End Sub

    Private Sub logo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles logo.Click

    End Sub


    Private Sub chkretour_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkretour.CheckedChanged
        cab.Focus()
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub saisie_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub saisie_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub

    Private Sub saisie_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick

    End Sub

    Private Sub Inventaire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Inventaire.Click
        ' On affiche la form de saisie de ras d'un produit pour inventaire
        retourProduits.Tag = globals.typeretour.INVENT
        ' Opened non-modal, unlike the other dialogs, so the sales screen stays usable.
        retourProduits.Show()

    End Sub

    Private Sub Retour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Retour.Click
        retourProduits.Tag = globals.typeretour.RET
        retourProduits.Show()

    End Sub

    Private Sub RetourDefectueux_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetourDefectueux.Click
        retourProduits.Tag = globals.typeretour.RETDEF
        retourProduits.Show()

    End Sub

    Private Sub sendlog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'on envoie le fichier de log par ftp
        sendlog()

    End Sub

    Private Sub Btnchangeprix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btnchangeprix.Click

        'verifie que le prix entré est acceptable
        'si oui le change


        Dim inputprix As String
        Dim nouveauprix As Decimal
        Dim ventesadapter As New WindowsApplication1.pointageDataSetTableAdapters.ventesTableAdapter
        Dim signe As Integer

        inputprix = InputBox("nouveau prix :", "Changement de prix")
        If inputprix = "" Then
            'annulation de la saisie'
            cab.Focus()
        Else
            Try
                ' The conversion serves as a check: text that is not a number throws and is
                ' reported by the Catch. A zero price is ignored without a message.
                nouveauprix = CSng(inputprix)

                If nouveauprix <> 0 Then

                    'on passe par la vente 
                    'on look si c'est un retour ou pas 

                    'mise a jour du prix de vente et de la pv-c sur la table des ventes pour cette vente 
                    If indexvente.Text <> "" Then

                        ' A sale was recorded for this scan, so only its price is rewritten,
                        ' keeping the same row.
                        ventesadapter.UpdatePV(CType(inputprix, Decimal), CInt(indexvente.Text))
                        prix.Text = inputprix
                    Else
                        'on la cree'
                        'le prix est le pv

                        ' Cas de plusieurs ventes pour une meme reference
                        ' indexvente n'est plus utilisé'
                        If chkretour.ForeColor = Color.FromName(Lit_Parametres("RETOUR_ACTIF")) Then
                            ' The return box is unchecked right after each scan, so the
                            ' RETOUR_ACTIF colour set then is what still marks the last scanned
                            ' item as a return when its price is changed.
                            signe = -1
                        Else
                            signe = 1
                        End If

                        ' cabfixe is used because cab is emptied once a scan is recorded, while
                        ' cabfixe still shows the code of the last product found.
                        ' As in cab_LostFocus, a dot becomes the comma of the French culture the
                        ' conversion follows; but CSng above already refuses "12.50" under that
                        ' culture, so only a price typed with a comma ("12,50" gives 12.5) gets here.
                        ventesadapter.Insert(cabfixe.Text, Now, signe, 0, globals.caisse, CType(inputprix.Replace(".", ","), Decimal))
                        indexvente.Text = ventesadapter.Indexvente
                        prix.Text = inputprix


                    End If
                End If
            Catch ex As Exception
                MsgBox("la valeur " + inputprix + " n'est pas un prix", MsgBoxStyle.Exclamation, "Erreur de saisie")
            End Try
        End If


        cab.Focus()

    End Sub

    Private Sub Btnchangeprix_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnchangeprix.LostFocus

    End Sub

    Private Sub indexvente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles indexvente.Click
        ' Clicking toggles display of the index of the last recorded sale.
        indexvente.Visible = Not indexvente.Visible

    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub
End Class
