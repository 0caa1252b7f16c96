Imports WindowsApplication1

''' <summary>The inventory, the return and the defective return on the retourProduits screen.</summary>
Partial Public Class Travaux

    ''' <summary>The defective return whose file could not be sent (T14), sent again by T15.</summary>
    Private Shared RetourNonEnvoye As String

    ''' <summary>
    ''' Fait returns only after the menu's click handler has finished, so this suits a screen that
    ''' the menu opens without a modal loop. Attend then answers any dialogs until the
    ''' retourProduits form is visible, and returns that form.
    ''' </summary>
    Private Shared Function OuvreDocument(menu As Func(Of ToolStripMenuItem)) As retourProduits
        Programme.Fait(Sub() menu().PerformClick())
        Return Programme.Attend(Of retourProduits)()
    End Function

    ''' <summary>
    ''' The scan is the text change itself: the screen reacts to the new TxtCab text while Fait
    ''' answers any dialog that this raises.
    ''' </summary>
    Private Shared Sub ScanneRetour(f As retourProduits, code As String)
        Programme.Fait(Sub() f.TxtCab.Text = code)
    End Sub

    ''' <summary>
    ''' Counts the saved lines of one document. Lines that are still only in the grid are not
    ''' counted until btnSave or validation writes them.
    ''' </summary>
    Private Shared Function Lignes(id As String) As Integer
        Return CInt(Valeur("SELECT COUNT(*) FROM retour_inventaire_ligne WHERE id = @p0", id))
    End Function

    ''' <summary>Validates the document; the sheet opens and is closed, and so is the screen.</summary>
    Private Shared Function Valide(f As retourProduits) As String
        ' The id is read first because validation closes the screen, as the assertion below
        ' checks.
        Dim id = Programme.Sur(Function() f.TxtIdRetour.Text)
        ' Ouvre keeps the completion of the validate click. Ferme closes the sheet and then waits
        ' for that click to end, so the check that the screen is gone runs after the whole
        ' validation.
        Dim feuille = Programme.Ouvre(Of impression_retour)(Sub() f.btnValider.PerformClick())
        Programme.Ferme(Sub() feuille.Close())
        Assert.Null(Programme.Ouverte(Of retourProduits)())
        Return id
    End Function

    ''' <summary>
    ''' Picks the newest file by write time in the mail folder, which is where each sent mail lands.
    ''' </summary>
    Private Shared Function DernierMail() As String
        Return File.ReadAllText(Directory.GetFiles("/tmp/pointage/mail/new").OrderBy(Function(m) File.GetLastWriteTime(m)).Last())
    End Function

    <Fact>
    Public Sub T12_CompterLeStock()
        ' Opens an inventory, counts in two zones, edits and deletes lines, saves, prints, then
        ' validates. It checks the file sent, the PDF and the mail.
        Dim f = OuvreDocument(Function() Ecran().Inventaire)
        ' Creation: a name, two zones.
        Programme.Fait(Sub()
                           Assert.True(f.btnCreer.Visible)
                           ' The name becomes the document name and txtQuantite gives the number
                           ' of zones, here 2.
                           f.TxtIdRetour.Text = "RAYON A"
                           f.txtQuantite.Text = "2"
                           f.btnCreer.PerformClick()
                       End Sub)
        Dim id = Programme.Sur(Function() f.TxtIdRetour.Text)
        Assert.Equal(utilitaires.code("INVENT", "RAYON A"), id)
        Assert.Equal(2, CInt(Valeur("SELECT zone FROM retour_inventaire_entete WHERE id = @p0", id)))
        ' Zone 1: two items; zone 2: one item, and an unknown barcode adds nothing.
        ScanneRetour(f, "3000000000011")
        ScanneRetour(f, "3000000000035")
        Programme.Fait(Sub() f.selectZone.Value = 2)
        ScanneRetour(f, "3000000000059")
        ScanneRetour(f, "3999999999999")
        ' The grid lists the lines of every zone, not only the selected one. Row 0 is 0011 (zone
        ' 1), row 1 is 0035 (zone 1) and row 2 is 0059 (zone 2), so the total is 3.
        Programme.Sur(Sub()
                          Assert.Equal(utilitaires.lit_libelle(90999), f.txtDescription.Text)
                          Assert.Equal(3, f.GridListeProduit.Rows.Count)
                          Assert.Equal("1", f.txtQuantite.Text)
                          Assert.Equal("3", f.txttotal.Text)
                      End Sub)
        ' Count three more of the zone 2 line; a quantity that is no number is refused first.
        Dim quantite = Programme.Ouvre(Of Inventaire_Retour_Ligne_Menu)(Sub() f.GridListeProduit.GetType().GetMethod("OnCellDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.GridListeProduit, {New DataGridViewCellEventArgs(1, 2)}))
        ' A quantity that is not a number is refused with no dialog: the message count stays the
        ' same and the quantity form stays open.
        Dim messages = Programme.Messages.Count
        Programme.Fait(Sub()
                           quantite.txtadd.Text = "trois"
                           quantite.btnValider.PerformClick()
                           Assert.True(quantite.Visible)
                       End Sub)
        Assert.Equal(messages, Programme.Messages.Count)
        Programme.Ferme(Sub()
                            quantite.txtadd.Text = "3"
                            quantite.btnValider.PerformClick()
                        End Sub)
        ' Tick the second line of zone 1 and delete it.
        Programme.Fait(Sub()
                           ' Cell 0 is the tick box that marks a row for btnSupLigne. Removing row
                           ' 1 (0035) leaves 0011 at 1 and 0059 at 4, so the total is 1 + 4 = 5.
                           f.selectZone.Value = 1
                           f.GridListeProduit.Rows(1).Cells(0).Value = True
                           f.btnSupLigne.PerformClick()
                       End Sub)
        Programme.Sur(Sub()
                          Assert.Equal(2, f.GridListeProduit.Rows.Count)
                          Assert.Equal("4", f.GridListeProduit.Rows(1).Cells(5).Value.ToString())
                          Assert.Equal("5", f.txttotal.Text)
                      End Sub)
        ' Only the save writes the grid to the database: two lines, with 0059 stored at 4.
        Programme.Fait(Sub() f.btnSave.PerformClick())
        Assert.Equal(2, Lignes(id))
        Assert.Equal(4, CInt(Valeur("SELECT quantite FROM retour_inventaire_ligne WHERE id = @p0 AND codebarre = @p1", id, "3000000000059")))
        ' The sheet of the zone shown, not yet validated.
        Dim feuille = Programme.Ouvre(Of impression_retour)(Sub() f.btnPrint.PerformClick())
        ' Zone 1 is still selected, so the sheet shows 0011 and not the zone 2 line. It reads "en
        ' cours" because the document is not validated.
        Programme.Sur(Sub()
                          Dim texte = feuille.CrystalReportViewer1.Controls(0).Text
                          Assert.Contains("en cours", texte)
                          Assert.Contains("3000000000011", texte)
                          Assert.DoesNotContain("3000000000059", texte)
                      End Sub)
        Programme.Ferme(Sub() feuille.Close())
        Dim mails = Directory.GetFiles("/tmp/pointage/mail/new").Length
        Valide(f)
        ' The file for the head office, the PDF sheet and the mail.
        Dim envoye = File.ReadAllLines(Path.Combine(FTP, "remonte", id & ".inv"))
        ' The expected header date is rebuilt from the stored creation date in dd/MM/yyyy form.
        ' Each LI line carries its zone, barcode and quantity.
        Dim date_creation = CDate(Valeur("SELECT date_creation FROM retour_inventaire_entete WHERE id = @p0", id))
        Assert.Equal({"EI" & vbTab & "INVENT_RAYON A" & vbTab & date_creation.ToString("dd/MM/yyyy") & vbTab & "001",
                      "LI" & vbTab & "INVENT_RAYON A" & vbTab & "1" & vbTab & "3000000000011" & vbTab & "1",
                      "LI" & vbTab & "INVENT_RAYON A" & vbTab & "2" & vbTab & "3000000000059" & vbTab & "4"}, envoye)
        Assert.Equal(1, CInt(Valeur("SELECT envoye FROM retour_inventaire_entete WHERE id = @p0", id)))
        Dim pdf = Path.Combine(utilitaires.getvaleur("ftpRetourLocal"), id & ".pdf")
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
        Assert.Equal(mails + 1, Directory.GetFiles("/tmp/pointage/mail/new").Length)
        Dim mail = DernierMail()
        Assert.Contains(id & ".pdf", mail)
        Assert.Contains("To: " & utilitaires.getvaleur("MAIL_TO"), mail)
    End Sub

    <Fact>
    Public Sub T12b_NomsRefuses()
        ' A name with "_" (the id's separator) is refused, and so is a name already used today.
        Dim f = OuvreDocument(Function() Ecran().Inventaire)
        ' The header count taken before both attempts shows that neither refused name creates a
        ' document.
        Dim entetes = CInt(Valeur("SELECT COUNT(*) FROM retour_inventaire_entete"))
        Programme.Fait(Sub()
                           f.TxtIdRetour.Text = "RAYON_B"
                           f.btnCreer.PerformClick()
                       End Sub)
        ' "RAYON A" was created by T12, which runs earlier because the tests are ordered by name.
        Programme.Fait(Sub()
                           f.TxtIdRetour.Text = "RAYON A"
                           f.btnCreer.PerformClick()
                       End Sub)
        Assert.Equal(utilitaires.lit_libelle(90014), Programme.Messages.Last())
        Assert.Equal(entetes, CInt(Valeur("SELECT COUNT(*) FROM retour_inventaire_entete")))
        Programme.Fait(Sub()
                           ' btnCreer still being visible means that no document was created.
                           Assert.True(f.btnCreer.Visible)
                           f.btnQuitter.PerformClick()
                       End Sub)
    End Sub

    <Fact>
    Public Sub T13_RetournerDesArticles()
        Dim f = OuvreDocument(Function() Ecran().Retour)
        Programme.Fait(Sub() f.btnCreer.PerformClick())
        Dim id = Programme.Sur(Function() f.TxtIdRetour.Text)
        ' The first return of the day gets number 001, following T12's pattern of utilitaires.code
        ' with a prefix and a name.
        Assert.Equal(utilitaires.code("RET", "001"), id)
        ScanneRetour(f, "3000000000028")
        ScanneRetour(f, "3000000000042")
        Valide(f)
        Dim envoye = File.ReadAllLines(Path.Combine(FTP, "remonte", id & ".ret"))
        ' The file has one ER header and one LR line for each scanned item. The second item has 2
        ' in its third field.
        Assert.Equal(3, envoye.Length)
        Assert.StartsWith("ER" & vbTab & "RET_001" & vbTab, envoye(0))
        Assert.Equal("LR" & vbTab & "RET_001" & vbTab & "2" & vbTab & "3000000000042" & vbTab & "1", envoye(2))
        ' The next return of the day takes the following number; cancelling removes it.
        f = OuvreDocument(Function() Ecran().Retour)
        Programme.Fait(Sub() f.btnCreer.PerformClick())
        Dim suivant = Programme.Sur(Function() f.TxtIdRetour.Text)
        ' A second return the same day takes 002. Cancelling deletes its header, so no document
        ' remains.
        Assert.Equal(utilitaires.code("RET", "002"), suivant)
        Programme.Fait(Sub() f.btnAnnuler.PerformClick())
        Assert.Equal(0, CInt(Valeur("SELECT COUNT(*) FROM retour_inventaire_entete WHERE id = @p0", suivant)))
    End Sub

    <Fact>
    Public Sub T14_RetournerDesArticlesDefectueux()
        Dim f = OuvreDocument(Function() Ecran().RetourDefectueux)
        Programme.Fait(Sub() f.btnCreer.PerformClick())
        ScanneRetour(f, "3000000000066")
        ' The FTP server does not answer: the file is kept to be sent by the next upload (T15).
        SansServeurFtp(Sub() RetourNonEnvoye = Valide(f))
        Assert.Equal(utilitaires.code("RETDEF", "001"), RetourNonEnvoye)
        Assert.True(File.Exists(Path.Combine(utilitaires.getvaleur("ftpRetourLocal"), RetourNonEnvoye & "_SEND.rdf")))
        Assert.Equal(1, Lignes(RetourNonEnvoye))
        ' The PDF sheet is still mailed even though the FTP sending failed.
        Assert.Contains(RetourNonEnvoye & ".pdf", DernierMail())
    End Sub
End Class
