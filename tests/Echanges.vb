Imports WindowsApplication1

''' <summary>The exchanges with the head office and the error journal.</summary>
Partial Public Class Travaux

    ''' <summary>Runs a while the program's FTP host is an address where no server answers.</summary>
    Private Shared Sub SansServeurFtp(a As Action)
        Dim hote = globals.ftpHost
        globals.ftpHost = "127.0.0.2"
        Try
            a()
        Finally
            globals.ftpHost = hote
        End Try
    End Sub

    Private Shared Sub Depose(ParamArray fichiers() As String)
        For Each fichier In fichiers
            File.Copy(Path.Combine("data", fichier), Path.Combine(FTP, "descente", fichier), True)
        Next
    End Sub

    <Fact>
    Public Sub T09_DescendreLesDonnees()
        ' A known barcode gets its new description, a new one is added; a new standard price
        ' replaces the earlier one of the same reference, tariff, event and store. The file's
        ' prefix is read without case.
        Depose("fa_002.txt", "PV_002.txt")
        Programme.Fait(Sub() Ecran().Descente.PerformClick())
        Assert.Equal("45.00", CStr(Valeur("SELECT prix_vente FROM prix_vente WHERE reference_produit = @p0 AND code_evenement_promo = @p1", "ROBE01", "STD")))
        Assert.Equal(8, CInt(Valeur("SELECT COUNT(*) FROM prix_vente")))
        Assert.Equal("Jupe plissee", CStr(Valeur("SELECT description FROM produits WHERE cab = @p0", "3000000000035")))
        Assert.Equal("SAC01", CStr(Valeur("SELECT reference FROM produits WHERE cab = @p0", "3000000000073")))
        Assert.True(File.Exists(Path.Combine(FTP, "descente_back", "fa_002.txt")))
        Programme.Sur(Sub() Assert.Equal(globals.feu.VERT, Ecran().feu.Tag))
    End Sub

    <Fact>
    Public Sub T10_FormatProduitV2()
        ' The V2.0 layout keeps the FA lines only, with their fields at 1, 3, 36, 37 and 40.
        utilitaires.setvaleur("FA_FORMAT", "V2.0", "V1.0")
        Try
            Depose("FA_003.txt")
            Programme.Fait(Sub() Ecran().Descente.PerformClick())
        Finally
            utilitaires.setvaleur("FA_FORMAT", "V1.0", "V2.0")
        End Try
        Assert.Equal("Sac cuir", CStr(Valeur("SELECT description FROM produits WHERE cab = @p0", "3000000000080")))
        Assert.Equal("RGE", CStr(Valeur("SELECT couleur FROM produits WHERE cab = @p0", "3000000000080")))
        Assert.Equal(0, CInt(Valeur("SELECT COUNT(*) FROM produits WHERE cab = @p0", "3000000000097")))
    End Sub

    <Fact>
    Public Sub T11_LireEtEnvoyerLeJournal()
        Dim avant = Directory.GetFiles("/tmp/pointage/mail/new").Length
        Dim journal = Programme.Ouvre(Of erreur)(Sub() Ecran().feu.PerformClick())
        Dim niveau0 As Integer, niveau1 As Integer
        Programme.Sur(Sub()
                          Assert.Equal(utilitaires.lit_libelle(40500), journal.Text)
                          Assert.Equal(utilitaires.lit_libelle(40001), journal.journalErreur.Columns(0).HeaderText)
                          niveau0 = journal.journalErreur.Rows.Count
                          journal.cmbLevel.SelectedItem = "1"
                          niveau1 = journal.journalErreur.Rows.Count
                      End Sub)
        ' Level 1 adds the downloads and uploads to the level 0 lines.
        Assert.True(niveau0 > 0)
        Assert.True(niveau1 > niveau0)
        Programme.Fait(Sub() journal.btnMail.PerformClick())
        Dim mails = Directory.GetFiles("/tmp/pointage/mail/new")
        Assert.Equal(avant + 1, mails.Length)
        Dim mail = File.ReadAllText(mails.OrderBy(Function(m) File.GetLastWriteTime(m)).Last())
        Assert.Contains("To: " & utilitaires.getvaleur("MailToErreur"), mail)
        Assert.Contains("Cc: " & utilitaires.getvaleur("mailccErreur"), mail)
        Assert.Contains("attachment", mail)
        Assert.Contains("journal_", mail)
        Programme.Ferme(Sub() journal.Close())
    End Sub

    <Fact>
    Public Sub T15_RemonterLesDonnees()
        Dim avant = Directory.GetFiles(Path.Combine(FTP, "remonte"), "001_*").Length
        Dim aExporter = CInt(Valeur("SELECT COUNT(*) FROM ventes WHERE export = 0"))
        Assert.NotEqual(0, aExporter)
        Programme.Fait(Sub() Ecran().remontes.PerformClick())
        ' The sales file, one line per sale not yet exported, prices with a dot.
        Dim fichier = Directory.GetFiles(Path.Combine(FTP, "remonte"), "001_*").Except(Directory.GetFiles(Path.Combine(FTP, "remonte"), "001_*.log")).Single()
        Dim lignes = File.ReadAllLines(fichier)
        Assert.Equal(aExporter, lignes.Length)
        Assert.Contains(lignes, Function(l) l.StartsWith("001" & vbTab) AndAlso l.Contains(vbTab & "3000000000059" & vbTab) AndAlso l.EndsWith(vbTab & "1" & vbTab & "59.90"))
        Assert.Equal(0, CInt(Valeur("SELECT COUNT(*) FROM ventes WHERE export = 0")))
        Assert.Empty(Directory.GetFiles(utilitaires.getvaleur("ftpRetourLocal"), "001_VENTES_*"))
        ' The defective return file that could not be sent (T14) is sent now.
        Assert.True(File.Exists(Path.Combine(FTP, "remonte", RetourNonEnvoye & "_SEND.rdf")))
        Assert.Empty(Directory.GetFiles(utilitaires.getvaleur("ftpRetourLocal"), "*_SEND.*"))
    End Sub

    <Fact>
    Public Sub T16_LigneExporteeNonSupprimee()
        Dim totaux = Programme.Ouvre(Of VisuCaisseGlobal)(Sub() Ecran().encours.PerformClick())
        Dim detail = Programme.Ouvre(Of DetailCaisse)(Sub() totaux.btndetail.PerformClick())
        Dim lignes = Programme.Sur(Function() detail.Ventescompletes.Rows.Count)
        Programme.Fait(Sub()
                           detail.Ventescompletes.CurrentCell = detail.Ventescompletes.Rows(0).Cells(1)
                           detail.btnSupprimer.PerformClick()
                       End Sub)
        Assert.Equal(utilitaires.lit_libelle(70012), Programme.Messages.Last())
        Programme.Sur(Sub()
                          Assert.Equal(lignes, detail.Ventescompletes.Rows.Count)
                      End Sub)
        Programme.Ferme(Sub() detail.Close())
        Programme.Ferme(Sub() totaux.btnCloture.PerformClick())
    End Sub

    <Fact>
    Public Sub T17_TestFtp()
        ' The test run when an open session is resumed: the test file comes down (and is removed),
        ' or the server does not answer.
        Assert.True(utilitaires.testftp(True))
        Assert.False(File.Exists(globals.ftpLocalTestFile))
        SansServeurFtp(Sub() Assert.False(utilitaires.testftp(True)))
    End Sub

    <Fact>
    Public Sub T17b_FtpEnPanne()
        ' The FTP server does not answer: red light, and the sales stay to be exported.
        Scanne("3000000000011")
        SansServeurFtp(Sub() Programme.Fait(Sub() Ecran().remontes.PerformClick()))
        Programme.Sur(Sub() Assert.Equal(globals.feu.ROUGE, Ecran().feu.Tag))
        Assert.Equal(1, CInt(Valeur("SELECT COUNT(*) FROM ventes WHERE export = 0")))
        Assert.Empty(Directory.GetFiles(utilitaires.getvaleur("ftpRetourLocal"), "001_VENTES_*"))
    End Sub
End Class
