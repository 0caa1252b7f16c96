Imports WindowsApplication1

''' <summary>
''' Puts the head office's data files (tests/data) on the FTP server, then starts the program as a
''' cashier does: a new till session is opened and the files are downloaded and imported.
''' </summary>
Public Class Lancement
    Public Sub New()
        For Each fichier In Directory.GetFiles("data", "*_001.txt")
            File.Copy(fichier, Path.Combine(FTP, "descente", Path.GetFileName(fichier)), True)
        Next
        Programme.Demarre()
    End Sub
End Class

''' <summary>
''' The jobs, run in the order of their names on one running program: the first test checks the
''' opening of the till, the last one closes it.
''' </summary>
<TestCaseOrderer("WindowsApplication1.Tests.ParNom", "WindowsApplication1.Tests")>
Partial Public Class Travaux
    Implements IClassFixture(Of Lancement)

    Private Shared Function Ecran() As saisie
        Return Programme.Principal()
    End Function

    ''' <summary>Scans a barcode into the sales screen and returns the message boxes it showed.</summary>
    Private Shared Function Scanne(code As String) As List(Of String)
        Dim avant = Programme.Messages.Count
        Programme.Fait(Sub() Ecran().cab.Text = code)
        Return Programme.Messages.Skip(avant).ToList()
    End Function

    Private Shared Function DerniereVente(colonne As String) As Object
        Return Valeur("SELECT " & colonne & " FROM ventes WHERE [index] = (SELECT MAX([index]) FROM ventes)")
    End Function

    Private Shared Function NombreVentes() As Integer
        Return CInt(Valeur("SELECT COUNT(*) FROM ventes"))
    End Function

    <Fact>
    Public Sub T01_OuvrirLaCaisse()
        ' A new session, its data imported from the FTP files, which moved to the back folder.
        Assert.Equal(1, CInt(Valeur("SELECT COUNT(*) FROM caisses WHERE ouvert = 1 AND date_fermeture IS NULL")))
        Assert.Equal(7, CInt(Valeur("SELECT COUNT(*) FROM produits")))
        Assert.Equal(5, CInt(Valeur("SELECT COUNT(*) FROM dimension")))
        ' PV lines of another tariff and <ACTUEL> lines are left out; the TF event PB too.
        Assert.Equal(8, CInt(Valeur("SELECT COUNT(*) FROM prix_vente")))
        Assert.Equal(2, CInt(Valeur("SELECT COUNT(*) FROM promotions")))
        Assert.Equal(1, CInt(Valeur("SELECT COUNT(*) FROM promotions_exceptions WHERE code_evenement = @p0 AND stock = @p1", "EXCEP", "001")))
        Assert.Empty(Directory.GetFiles(Path.Combine(FTP, "descente")))
        Assert.Equal(4, Directory.GetFiles(Path.Combine(FTP, "descente_back")).Length)
        Assert.Equal(4, Directory.GetFiles(utilitaires.getvaleur("FTPCibleLocal"), "*.txt.PROC").Length)
        Assert.Contains(utilitaires.lit_libelle(50023), Programme.Messages)
        ' Labels, colours, images and the green light; the scan box is open.
        Programme.Sur(Sub()
                          Dim f = Ecran()
                          Assert.Equal(utilitaires.lit_libelle(50005), f.Text)
                          Assert.Equal(utilitaires.lit_libelle(50006), f.lblCab.Text)
                          Assert.DoesNotContain("pas de libéllé", f.lblreference.Text & f.lblPrix.Text & f.chkretour.Text & f.remontes.Text)
                          Assert.Equal(Color.FromName(utilitaires.Lit_Parametres("BACK_WIN")).ToArgb(), f.BackColor.ToArgb())
                          Assert.NotNull(f.btncloture.Image)
                          Assert.Equal(globals.feu.VERT, f.feu.Tag)
                          Assert.NotNull(f.feu.Image)
                          ' The light stands in the status strip, as the screen shows it.
                          Assert.Same(f.StatusStrip1, f.feu.Owner)
                          Assert.True(f.feu.Visible)
                          Assert.True(f.cab.Enabled)
                      End Sub)
    End Sub

    <Fact>
    Public Sub T02_VendreUnArticle()
        Dim avant = NombreVentes()
        Assert.Empty(Scanne("3000000000011"))
        Assert.Equal(avant + 1, NombreVentes())
        Assert.Equal(1, CInt(DerniereVente("quantite")))
        Assert.Equal(49.9D, CDec(DerniereVente("PV_TTC")))
        Assert.Equal(globals.Caisse, CInt(DerniereVente("caisse")))
        Programme.Sur(Sub()
                          Assert.Equal("Robe longue", Ecran().description.Text)
                          Assert.Equal("T38 - 38", Ecran().taille.Text)
                          Assert.Equal("BLE - Bleu", Ecran().couleur.Text)
                          Assert.Equal("", Ecran().cab.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub T03_PrixPromotionnels()
        ' A promotion of the day beats the standard price, even one given for this barcode.
        Scanne("3000000000035")
        Assert.Equal(19.9D, CDec(DerniereVente("PV_TTC")))
        Programme.Sur(Sub() Assert.Equal("Soldes hiver", Ecran().libellepromo.Text))
        ' The exceptional promotion of the day and of this shop comes first.
        Scanne("3000000000059")
        Assert.Equal(59.9D, CDec(DerniereVente("PV_TTC")))
        Programme.Sur(Sub() Assert.Equal("Promo Exceptionnelle", Ecran().libellepromo.Text))
    End Sub

    <Fact>
    Public Sub T03b_RequetesAvecValeursEnParametres()
        ' The values of sqlExist's conditions and of the prices' FillBy query are parameters.
        Dim nombre As String = Nothing
        Assert.Equal("", utilitaires_SQL.sqlExist("produits", "cab", nombre, "reference", "JUPE01", "="))
        Assert.Equal("1", nombre)
        Dim prix = New pointageDataSetTableAdapters.prix_venteTableAdapter().GetDataBy("EXCEP", "001")
        Assert.Equal("59.90", prix.Single().prix_vente)
    End Sub

    <Fact>
    Public Sub T04_SansPrixOuInconnuRienNestVendu()
        Dim avant = NombreVentes()
        Assert.Empty(Scanne("3999999999999"))
        Programme.Sur(Sub() Assert.Equal("code barre inconnu", Ecran().description.Text))
        ' A zero price, and a product without any price.
        Assert.Contains("le  prix de vente est égal à zéro", Scanne("3000000000042").First())
        Assert.Contains("le  prix de vente est égal à zéro", Scanne("3000000000066").First())
        Programme.Sur(Sub() Assert.Equal("prix standard inconnu", Ecran().prix.Text))
        Assert.Equal(avant, NombreVentes())
    End Sub

    <Fact>
    Public Sub T05_ReprendreUnArticle()
        Programme.Fait(Sub() Ecran().chkretour.Checked = True)
        Scanne("3000000000011")
        Assert.Equal(-1, CInt(DerniereVente("quantite")))
        Programme.Sur(Sub() Assert.False(Ecran().chkretour.Checked))
    End Sub

    <Fact>
    Public Sub T06_ChangerLePrix()
        Scanne("3000000000028")
        Dim index = CInt(DerniereVente("[index]"))
        Programme.Sur(Sub() Assert.True(Ecran().Btnchangeprix.Visible))
        Programme.Reponses.Enqueue("35,50")
        Programme.Fait(Sub() Ecran().Btnchangeprix.PerformClick())
        Assert.Equal(index, CInt(DerniereVente("[index]")))
        Assert.Equal(35.5D, CDec(DerniereVente("PV_TTC")))
        ' Text that is not a price changes nothing.
        Programme.Reponses.Enqueue("abc")
        Programme.Reponses.Enqueue("OK")
        Programme.Fait(Sub() Ecran().Btnchangeprix.PerformClick())
        Assert.Equal("la valeur abc n'est pas un prix", Programme.Messages.Last())
        Assert.Equal(35.5D, CDec(DerniereVente("PV_TTC")))
        ' No sale recorded for the last scan (zero price): the price given makes a new sale.
        Scanne("3000000000042")
        Programme.Reponses.Enqueue("12,50")
        Programme.Fait(Sub() Ecran().Btnchangeprix.PerformClick())
        Assert.Equal("3000000000042", CStr(DerniereVente("codebarre")))
        Assert.Equal(12.5D, CDec(DerniereVente("PV_TTC")))
    End Sub

    <Fact>
    Public Sub T07_ChoisirUnProduitALaMain()
        Dim avant = NombreVentes()
        ' No reference chosen: a message, and nothing is sold.
        Dim vide = Programme.Ouvre(Of saisiemanuelle)(Sub() Ecran().BtnManuel.PerformClick())
        Programme.Ferme(Sub() vide.BtnOK.PerformClick())
        Assert.Equal("il faut sélectionner une référence, une taille et une couleur", Programme.Messages.Last())
        Dim choix = Programme.Ouvre(Of saisiemanuelle)(Sub() Ecran().BtnManuel.PerformClick())
        Programme.Ferme(Sub()
                            choix.Reference.SelectedIndex = choix.Reference.FindStringExact("JUPE01")
                            choix.Taille.SelectedIndex = choix.Taille.FindStringExact("T38")
                            choix.Couleur.SelectedIndex = choix.Couleur.FindStringExact("RGE")
                            choix.BtnOK.PerformClick()
                        End Sub)
        Assert.Equal(avant + 1, NombreVentes())
        Assert.Equal("3000000000035", CStr(DerniereVente("codebarre")))
    End Sub

    <Fact>
    Public Sub T08_VoirLesEncaissements()
        Dim totaux = Programme.Ouvre(Of VisuCaisseGlobal)(Sub() Ecran().encours.PerformClick())
        ' Sold 49,90 19,90 59,90 35,50 12,50 19,90; returned 49,90.
        Programme.Sur(Sub()
                          Assert.Equal(utilitaires.lit_libelle(60000), totaux.Text)
                          Assert.Equal("6", totaux.articlesVendus.Text)
                          Assert.Equal("1", totaux.ArticleRetour.Text)
                          Assert.Equal("5", totaux.ArticleTotal.Text)
                          Assert.Equal(Format(197.6D, "C"), totaux.montantvendus.Text)
                          Assert.Equal(Format(49.9D, "C"), totaux.montantRetour.Text)
                          Assert.Equal(Format(147.7D, "C"), totaux.montant.Text)
                      End Sub)
        Dim detail = Programme.Ouvre(Of DetailCaisse)(Sub() totaux.btndetail.PerformClick())
        Programme.Sur(Sub() Assert.Equal(7, detail.Ventescompletes.Rows.Count))
        ' The ticket preview.
        Dim ticket = Programme.Ouvre(Of impression_ticket)(Sub() detail.BtnImprimer.PerformClick())
        Programme.Sur(Sub()
                          Dim texte = ticket.visu_ticket.Controls(0).Text
                          Assert.Contains("001", texte)
                          Assert.Contains("3000000000059", texte)
                      End Sub)
        Programme.Ferme(Sub() ticket.Close())
        ' Delete the return line, after the question.
        Programme.Reponses.Enqueue("Yes")
        Programme.Fait(Sub()
                           Dim ligne = detail.Ventescompletes.Rows.Cast(Of DataGridViewRow)().First(Function(r) CInt(r.Cells(8).Value) = -1)
                           detail.Ventescompletes.CurrentCell = ligne.Cells(1)
                           detail.btnSupprimer.PerformClick()
                       End Sub)
        Assert.Contains(utilitaires.lit_libelle(70013), Programme.Messages.Last())
        Assert.Equal(0, CInt(Valeur("SELECT COUNT(*) FROM ventes WHERE quantite = -1")))
        Programme.Sur(Sub()
                          Assert.Equal(6, detail.Ventescompletes.Rows.Count)
                          Assert.Equal("0", totaux.ArticleRetour.Text)
                      End Sub)
        Programme.Ferme(Sub() detail.Close())
        Programme.Ferme(Sub() totaux.btnCloture.PerformClick())
    End Sub

    <Fact>
    Public Sub T08b_CodeBarreA12Chiffres()
        ' With CAB0 = V, a 12-digit code starting with 00000 is completed with a leading 0.
        Scanne("000001234567")
        Assert.Equal("0000001234567", CStr(DerniereVente("codebarre")))
        Assert.Equal(5D, CDec(DerniereVente("PV_TTC")))
    End Sub

    <Fact>
    Public Sub T18_QuitterLeProgramme()
        ' While the till is open, closing the sales screen asks first; No keeps it open.
        Programme.Reponses.Enqueue("No")
        Programme.Fait(Sub() Ecran().Close())
        Assert.Equal(utilitaires.lit_libelle(50020), Programme.Messages.Last())
        Assert.NotNull(Ecran())
        Assert.False(Programme.Termine)
    End Sub

    <Fact>
    Public Sub T19_FermerLaCaisse()
        Dim caisse = globals.Caisse
        Programme.Reponses.Enqueue("Yes")
        Dim totaux = Programme.Ouvre(Of VisuCaisseGlobal)(Sub() Ecran().btncloture.PerformClick())
        Assert.Equal(utilitaires.lit_libelle(50019), Programme.Messages.Last())
        Dim ticket = Programme.Ouvre(Of impression_ticket)(Sub() totaux.btnCloture.PerformClick())
        Programme.Ferme(Sub() ticket.Close())
        Programme.AttendQue(Function() Programme.Termine, 120)
        ' The day's ticket, the log sent, the session closed, every sale exported.
        Dim jour = Now.ToString("yyyyMMdd")
        Assert.StartsWith("%PDF", File.ReadAllText(Path.Combine(utilitaires.getvaleur("ftpRetourLocal"), jour & ".pdf")))
        Assert.True(File.Exists(Path.Combine(FTP, "remonte", "001_" & jour & ".log")))
        Assert.Equal(0, CInt(Valeur("SELECT ouvert FROM caisses WHERE compteur = @p0", caisse)))
        Assert.NotNull(Valeur("SELECT date_fermeture FROM caisses WHERE compteur = @p0 AND date_fermeture IS NOT NULL", caisse))
        Assert.Equal(0, CInt(Valeur("SELECT COUNT(*) FROM ventes WHERE export = 0")))
    End Sub
End Class
