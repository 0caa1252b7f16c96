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
    Public Sub T01_J1_OuvrirLaCaisse()
        ' A new session, its data imported from the FTP files, which moved to the back folder.
        Assert.Equal(1, CInt(Valeur("SELECT COUNT(*) FROM caisses WHERE ouvert = 1 AND date_fermeture IS NULL")))
        Assert.Equal(6, CInt(Valeur("SELECT COUNT(*) FROM produits")))
        Assert.Equal(5, CInt(Valeur("SELECT COUNT(*) FROM dimension")))
        ' PV lines of another tariff and <ACTUEL> lines are left out; the TF event PB too.
        Assert.Equal(6, CInt(Valeur("SELECT COUNT(*) FROM prix_vente")))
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
                          Assert.True(f.cab.Enabled)
                      End Sub)
    End Sub

    <Fact>
    Public Sub T02_J2_VendreUnArticle()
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
    Public Sub T03_J2_PrixPromotionnels()
        ' A promotion of the day beats the standard price.
        Scanne("3000000000035")
        Assert.Equal(19.9D, CDec(DerniereVente("PV_TTC")))
        Programme.Sur(Sub() Assert.Equal("Soldes hiver", Ecran().libellepromo.Text))
        ' The exceptional promotion of the day and of this shop comes first.
        Scanne("3000000000059")
        Assert.Equal(59.9D, CDec(DerniereVente("PV_TTC")))
        Programme.Sur(Sub() Assert.Equal("Promo Exceptionnelle", Ecran().libellepromo.Text))
    End Sub

    <Fact>
    Public Sub T04_J2_SansPrixOuInconnuRienNestVendu()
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
    Public Sub T05_J3_ReprendreUnArticle()
        Programme.Fait(Sub() Ecran().chkretour.Checked = True)
        Scanne("3000000000011")
        Assert.Equal(-1, CInt(DerniereVente("quantite")))
        Programme.Sur(Sub() Assert.False(Ecran().chkretour.Checked))
    End Sub

    <Fact>
    Public Sub T06_J4_ChangerLePrix()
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
    End Sub

    <Fact>
    Public Sub T07_J5_ChoisirUnProduitALaMain()
        Dim avant = NombreVentes()
        ' No reference chosen: a message, and nothing is sold.
        Programme.Lance(Sub() Ecran().BtnManuel.PerformClick())
        Programme.Fait(Sub() Programme.Attend(Of saisiemanuelle)().BtnOK.PerformClick())
        Assert.Equal("il faut sélectionner une référence, une taille et une couleur", Programme.Messages.Last())
        Programme.AttendQue(Function() Programme.Ouverte(Of saisiemanuelle)() Is Nothing, 30)
        Programme.Lance(Sub() Ecran().BtnManuel.PerformClick())
        Dim choix = Programme.Attend(Of saisiemanuelle)()
        Programme.Fait(Sub()
                           choix.Reference.SelectedIndex = choix.Reference.FindStringExact("JUPE01")
                           choix.Taille.SelectedIndex = choix.Taille.FindStringExact("T38")
                           choix.Couleur.SelectedIndex = choix.Couleur.FindStringExact("RGE")
                           choix.BtnOK.PerformClick()
                       End Sub)
        Programme.AttendQue(Function() Programme.Ouverte(Of saisiemanuelle)() Is Nothing, 30)
        Assert.Equal(avant + 1, NombreVentes())
        Assert.Equal("3000000000035", CStr(DerniereVente("codebarre")))
    End Sub
End Class
