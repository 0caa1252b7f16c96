' Shared helpers for the WinForms register and stock-count screens. Every event goes through
' ErrBB, which writes a tab-separated line to log.txt and a row in the journal table, and ends the
' process when asked to. initParametres loads the parametres and libelle tables into shared
' globals. lit_libelle, getvaleur, Lit_Parametres and setControl read those globals, so
' initParametres must run before any of them. majdata downloads supplier files by FTP and merges
' them into the product, dimension, price and promotion tables. buildventes, inventaireFile and
' sendFileFtp write sales and return files, upload them and keep or rename the local copies;
' traitement then reports the result by mail.
Imports System.IO
Imports System.Net.Mail
Imports WindowsApplication1.pointageDataSetTableAdapters
Imports Rebex.Net

Module utilitaires

    ''' <summary>
    ''' Logs one event twice: first to log.txt through log, then to the journal table, with the enum
    ''' codes turned into label text by lit_libelle. When arret is True it shows a critical box that
    ''' gathers the details and ends the application. The same arguments serve as a success record
    ''' too, for example uploadOK at level UN with arret False. The function always returns Nothing,
    ''' so callers that store its result get nothing useful from it.
    ''' </summary>
    Public Function ErrBB(ByVal libelle As CodeMessage, ByVal fonction As ApplicationAction, ByVal action As ftpAction, ByVal fichierfrom As String, ByVal fichierto As String, ByVal libre As String, ByVal ex As Exception, ByVal arret As Boolean, ByVal niveau As NiveauLOG)
        Dim tablejournal As New pointageDataSet.journalDataTable
        Dim adaptertablejournal As New pointageDataSetTableAdapters.journalTableAdapter
        Dim temp As String = ""
        Dim message As String = ""
        If ex IsNot Nothing Then
            temp = ex.Message
            ' Keeps only the first 400 characters of the message. A 1000-character message keeps
            ' characters 0 to 399, and the file log and the journal row both receive this cut
            ' text.
            If temp.Length > 400 Then temp = temp.Substring(0, 400)
        End If
        ' inscription dans le fichier log
        log(Now, lit_libelle(libelle), lit_libelle(fonction), temp, lit_libelle(action), libre, fichierfrom, fichierto)
        'enregistrement dans la base de donnees
        Try
            ' The row stores the resolved label texts, not the enum numbers, plus the arret flag
            ' and the niveau level. Adapter Update then pushes this single added row to the
            ' database.
            tablejournal.AddjournalRow(Now, lit_libelle(libelle), lit_libelle(fonction), temp, lit_libelle(action), libre, fichierfrom, fichierto, arret, niveau)
            adaptertablejournal.Update(tablejournal)
        Catch
            ' The text log has already been written by now, so a database failure still leaves a
            ' trace in log.txt. After this box, execution goes on to the arret check as usual.
            affirmation("impossible de mettre à jour la table journal")
        End Try
        If arret Then
            ' Builds one line per part, in the order exception text, function, action, code,
            ' source file, target file, free text. The empty exception and file parts are left
            ' out. For example, with no exception and no files the box starts directly with the
            ' function label.
            message = IIf(temp = "", "", temp + vbNewLine) & lit_libelle(fonction) & vbNewLine & lit_libelle(action) & vbNewLine & lit_libelle(libelle) & vbNewLine & IIf(fichierfrom = "", "", fichierfrom + vbNewLine) & IIf(fichierto = "", "", fichierto + vbNewLine) & libre
            ' The End statement after this modal box stops the process at once. Callers that pass
            ' arret True never get control back, and their own cleanup code after the call does
            ' not run.
            MsgBox(message + vbNewLine + "une erreur grave est survenue .l'application va s'arreter" + vbNewLine + "prenez contact avec le support technique avec les informations affichées ci-dessus", MsgBoxStyle.Critical, "Erreur fatale")
            End
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Opens log.txt in the working directory in append mode, writes one line of eight
    ''' tab-separated fields and closes it again on every call. A field that itself contains a tab
    ''' shifts the later columns. The time argument is a String, so Now from ErrBB reaches it
    ''' already converted with the current culture. IO errors are not caught here and go to the
    ''' caller.
    ''' </summary>
    Public Function log(ByVal time As String, ByVal libelle As String, ByVal fonction As String, ByVal temp As String, ByVal action As String, ByVal libre As String, ByVal fichierfrom As String, ByVal fichierto As String) As Boolean
        Dim sortie As StreamWriter
        Dim separateur As String = vbTab
        ' The append flag True creates log.txt if it is missing and otherwise adds to its end.
        sortie = New StreamWriter("log.txt", True)
        sortie.WriteLine(time + separateur + libelle + separateur + fonction + separateur + temp + separateur + action + separateur + libre + separateur + fichierfrom + separateur + fichierto)
        sortie.Close()
        Return True
    End Function
    ''' <summary>
    ''' Uploads log.txt only when ftp_acces is set. It returns True without doing anything when FTP
    ''' is off, and otherwise returns the result of sendFileFtp.
    ''' </summary>
    Public Function sendlog() As Boolean
        Dim retmes As String = Nothing
        ' A successful sendFileFtp moves log.txt to log.txt.SAVE, overwriting any earlier copy.
        ' The next log call then starts a fresh log.txt.
        If Not ftp_acces Then Return True
        ' The log goes to the upload folder as <store>_<yyyyMMdd>.log.
        Return sendFileFtp((ftpUpLoad + "\" + getvaleur("MAGASIN") + "_" + Format(Now, "yyyyMMdd") + ".log").Replace("\", unix), "log.txt", retmes)
    End Function

    ''' <summary>
    ''' Puts single quotes around the value as it is; any quotes inside are left untouched. For
    ''' example, abc gives 'abc'. litteralSQL is the helper that doubles inner quotes.
    ''' </summary>
    Public Function entrequote(ByVal strval As String)
        Return "'" + strval + "'"
    End Function
    ''' <summary>
    ''' Returns the label text for an id in the current langue. The libelle table must have been
    ''' filled by initParametres first. A failed lookup is fatal through ErrBB.
    ''' </summary>
    Public Function lit_libelle(ByVal id As Integer)
        Dim row As DataRow = Nothing
        Try
            row = libelle.FindByidlangue(id, langue)
        Catch ex As Exception
            ErrBB(CodeMessage.libelleNOK, ApplicationAction.LIBELLE, ftpAction.LITLIBELLE, "", "", "", ex, True, NiveauLOG.ZERO)
        End Try
        ' No row for this id and language gives the fixed text " pas de libéllé" instead of an
        ' error, so a missing label shows up on screen rather than stopping the form.
        If row Is Nothing Then
            Return " pas de libéllé"
        Else
            ' The text is read from the third column by position. A database null becomes the
            ' literal word null.
            Return IIf(IsDBNull(row(2)), "null", row(2))
        End If
    End Function
    ''' <summary>
    ''' Checks the FTP setup in four steps: delete any local copy of the test file, connect and log
    ''' in, download the remote test file, then check that the download exists and delete it. Each
    ''' failure is journaled as non-fatal, the client is disconnected and the function returns
    ''' False. When the ftp argument is False it returns True without testing anything.
    ''' </summary>
    Public Function testftp(ByVal ftp As Boolean) As Boolean
        Dim ftpClient As New Rebex.Net.Ftp
        If ftp = False Then Return True
        ' vérification des fichiers du répertoires ZERO
        Try
            ' Clearing the local copy first means the FileExists check below can only succeed
            ' because of this run's download, not a leftover file. The error raised when no copy
            ' exists is ignored.
            My.Computer.FileSystem.DeleteFile(ftpLocalTestFile)
        Catch ex As Exception

        End Try
        ' vérification de l'identification
        Try
            ftpClient.Connect(ftpHost)
            ftpClient.Login(ftpUser, ftpPwd)
        Catch ex As Rebex.Net.FtpException
            ErrBB(CodeMessage.connectionNOK, ApplicationAction.TEST, ftpAction.LOGIN, "", "", "", ex, False, NiveauLOG.ZERO)
            ftpClient.Disconnect()
            Return False
        End Try
        'vérification du download d'un fichier
        Try
            ' Only an FtpException is caught here. A local file-system error from GetFile is not
            ' handled in this method.
            ftpClient.GetFile(ftpRemoteTestFile, ftpLocalTestFile)
        Catch ex As Rebex.Net.FtpException
            ErrBB(CodeMessage.downloadNOK, ApplicationAction.TEST, ftpAction.GETFILE, ftpRemoteTestFile, ftpLocalTestFile, "", ex, False, NiveauLOG.ZERO)
            ftpClient.Disconnect()
            Return False
        End Try
        ' vérification de l'existence d'un fichier
        Try
            ' Finding the file proves the round trip worked. It is then deleted, so the next call
            ' starts clean.
            If My.Computer.FileSystem.FileExists(ftpLocalTestFile) Then
                My.Computer.FileSystem.DeleteFile(ftpLocalTestFile)
            Else
                ErrBB(CodeMessage.existNOK, ApplicationAction.TEST, ftpAction.EXISTE, ftpLocalTestFile, "", "", Nothing, False, NiveauLOG.ZERO)
                ftpClient.Disconnect()
                Return False
            End If
        Catch
        End Try

        ftpClient.Disconnect()
        Return True
    End Function
    ''' <summary>
    ''' Returns the valeur column of the parametres row whose champ equals chaine. A missing row, or
    ''' any error while reading it, is swallowed, and the result stays at the empty string it
    ''' started with. Unlike getvaleur, a failure here never stops the application.
    ''' </summary>
    Public Function Lit_Parametres(ByVal chaine As String) As String
        Dim parametre As String = ""

        Try
            ' FindBychamp returns Nothing for an unknown key, and reading .valeur on Nothing
            ' throws. The empty Catch turns that into the default value.
            parametre = parametres.FindBychamp(chaine).valeur
        Catch ex As Exception
        End Try
        Return parametre

    End Function
    ''' <summary>
    ''' Copies the nine FTP settings from parametres into the caller's variables through ByRef. Any
    ''' missing key leaves its variable empty rather than raising an error.
    ''' </summary>
    Public Function lit_FTP_CNX(ByRef User As String, ByRef Pwd As String, ByRef Host As String, ByRef downLoad As String, ByRef downloadBack As String, ByRef upLoad As String, _
    ByRef remoteTestFile As String, ByRef LocalTestFile As String, ByRef CibleLocal As String)
        User = Lit_Parametres("FTPUser")
        Pwd = Lit_Parametres("FtpPWD")
        Host = Lit_Parametres("FTPHost")
        downLoad = Lit_Parametres("FTPDownload")
        downloadBack = Lit_Parametres("FTPDownloadBack")
        upLoad = Lit_Parametres("FTpUpload")
        remoteTestFile = Lit_Parametres("FTPremoteTestfile")
        LocalTestFile = Lit_Parametres("FTPLocalTestfile")
        CibleLocal = Lit_Parametres("FTPCibleLocal")
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks at the caisses table to pick the current register. No row: a new one is inserted and
    ''' its number is read back into Caisse, and the function returns True. Exactly one row: its
    ''' first column becomes globals.Caisse, and the function returns False. More than one row: a
    ''' fatal journal entry ends the application.
    ''' </summary>
    Public Function ouvreCaisse() As Boolean
        Dim dt As New pointageDataSet.caissesDataTable
        Dim da As New pointageDataSetTableAdapters.caissesTableAdapter
        Dim rt As String = ""
        ' A fill failure is fatal, so the row-count test below only runs on a loaded table.
        Try
            da.Fill(dt)
        Catch ex As Exception
            rt = ErrBB(CodeMessage.chargetableNOK, ApplicationAction.START, ftpAction.LOADTABLE, "", "", "ouvre caisse", ex, True, NiveauLOG.ZERO)
        End Try
        If dt.Rows.Count = 0 Then
            rt = True
            ' The insert receives the current time, Nothing and 1. The new register number is then
            ' taken from the adapter's NumeroCaisse query rather than from the table, because dt
            ' is not refilled.
            da.Insert(Now, Nothing, 1)
            Caisse = da.NumeroCaisse
        ElseIf dt.Rows.Count = 1 Then
            globals.Caisse = dt.Rows(0)(0)
            rt = False
        ElseIf dt.Rows.Count > 1 Then
            rt = ErrBB(CodeMessage.existNOK, ApplicationAction.START, ftpAction.LITREC, "", "", "il y a plus d'une caisse ouverte", Nothing, True, NiveauLOG.ZERO)
        End If
        Return rt
    End Function
    ''' <summary>
    ''' Closes the register whose compteur equals globals.Caisse. It stamps date_fermeture with the
    ''' current time, sets ouvert to 0 and saves the table. Not finding that row, or failing to
    ''' save, is fatal. On every path that returns, it clears CaisseOuverte and reports True.
    ''' </summary>
    Public Function FermeCaisse() As Boolean
        Dim dt As New pointageDataSet.caisses1DataTable
        Dim da As New pointageDataSetTableAdapters.caisses1TableAdapter
        Dim rt As String = ""
        Dim row As pointageDataSet.caisses1Row = Nothing
        Try
            da.Fill(dt)
            ' The lookup goes through the primary key compteur, so the whole caisses1 table is
            ' loaded first and searched in memory.
            row = dt.FindBycompteur(globals.Caisse)
        Catch ex As Exception
            rt = ErrBB(CodeMessage.chargetableNOK, ApplicationAction.START, ftpAction.LOADTABLE, "", "", "ouvre caisse", ex, True, NiveauLOG.ZERO)
        End Try
        If row Is Nothing Then
            rt = ErrBB(CodeMessage.chargetableNOK, ApplicationAction.FIN, ftpAction.LITREC, "", "", "il n'y a pas de caisse ouverte", Nothing, True, NiveauLOG.ZERO)
        Else
            ' BeginEdit and EndEdit group the two changes into one edit of the row, and adapter
            ' Update then writes it as a single modified row.
            Try
                row.BeginEdit()
                row.date_fermeture = Now
                row.ouvert = 0
                row.EndEdit()
                da.Update(dt)
            Catch ex As Exception
                rt = ErrBB(CodeMessage.majBDDOK, ApplicationAction.FIN, ftpAction.MAJBDD, "", "", "ferme caisse", ex, True, NiveauLOG.ZERO)
            End Try

        End If
        globals.CaisseOuverte = False
        Return True
    End Function

    ''' <summary>
    ''' Shows a message in the main form's information label. With wait 0 the text stays until the
    ''' next call. With wait 2000 the UI thread sleeps for two seconds and then clears the label.
    ''' </summary>
    Public Function AfficheMessage(ByVal message As String, ByVal wait As Integer)
        If wait = 0 Then
            saisie.information.Text = message
        Else
            saisie.information.Text = message
            ' Sleep blocks the UI thread, so the form does not respond to input during the wait.
            Threading.Thread.Sleep(wait)
            saisie.information.Text = ""
        End If
        ' DoEvents lets pending paint messages run, so the label change shows up even while a long
        ' loop such as majdata is running on the same thread.
        Application.DoEvents()
        Return Nothing
    End Function
    ''' <summary>
    ''' Reloads parametres and libelle from the database and copies the common keys into globals,
    ''' filling in defaults for empty values. setvaleur and setZONE call it again after they change
    ''' a parameter. A load failure is fatal. The returned string is always empty.
    ''' </summary>
    Public Function initParametres() As String
        Dim da As New pointageDataSetTableAdapters.parametresTableAdapter
        Dim dal As New pointageDataSetTableAdapters.libelleTableAdapter
        Dim rt As String = ""
        Try
            ' parametres must be loaded before the Lit_Parametres calls below, and libelle before
            ' any lit_libelle call anywhere in the module.
            da.Fill(parametres)
            dal.Fill(libelle)
        Catch ex As Exception
            ErrBB(CodeMessage.parametresNOK, ApplicationAction.START, ftpAction.LITPARAM, "", "", "init param", ex, True, NiveauLOG.ZERO)
        End Try
        langue = Lit_Parametres("langue")
        std_evenement = Lit_Parametres("STD_EVENEMENT")
        std_tarif = Lit_Parametres("STD_TARIF")
        ftp_acces = Lit_Parametres("FTP_CONNECT")
        change_prix = Lit_Parametres("CHANGE_PRIX")
        format_produit = Lit_Parametres("FA_FORMAT")
        chemin_image = Lit_Parametres("CHEMIN_IMAGE")
        unix = Lit_Parametres("UNIX")
        cab0 = Lit_Parametres("CAB0")

        ' Defaults for keys that are missing or empty: change_prix becomes F, format_produit
        ' becomes V1.0 (the tab layout majdata expects), unix becomes / (the separator that
        ' replaces backslashes in remote FTP paths) and cab0 becomes V.
        If change_prix = "" Then
            change_prix = "F"
        End If
        If format_produit = "" Then format_produit = "V1.0"
        If unix = "" Then unix = "/"
        If cab0 = "" Then cab0 = "V"
        ' The trailing separator ("\" on Windows) lets image names be appended directly; an empty path becomes the separator alone.
        If Not chemin_image.EndsWith(IO.Path.DirectorySeparatorChar) Then chemin_image = chemin_image + IO.Path.DirectorySeparatorChar
        Return rt
    End Function
    ''' <summary>
    ''' Applies text and colours to any control through late binding, because ctrl is an Object. The
    ''' id selects the text: -1 writes img as plain text, 0 leaves the text and Tag alone, and any
    ''' other value loads that label and stores the id in Tag. The nature then chooses which
    ''' parameter colours, and for PCB and BTN which image file, are applied.
    ''' </summary>
    Public Function setControl(ByVal ctrl As Object, ByVal id As Integer, ByVal nature As NatureControle, Optional ByVal img As String = "")
        'libelle
        If id = -1 Then
            ctrl.text = img
        ElseIf id <> 0 Then
            ' Keeping the numeric id in Tag records which label the control shows.
            ctrl.text = lit_libelle(id)
            ctrl.tag = id
        End If
        ' The colours come from parameter keys such as BACK_BTN and are read through
        ' Color.FromName. They must therefore hold known colour names, for example Red or
        ' LightGray.
        Select Case nature
            Case NatureControle.PCB
                If img <> "" Then
                    ' chemin_image ends with a separator (see initParametres), so img logo gives
                    ' <chemin_image>logo.jpg. ImageLocation only records the path; the PictureBox
                    ' loads the picture itself.
                    ctrl.ImageLocation = chemin_image + img + ".jpg"
                End If
            Case NatureControle.GRP
                ctrl.backcolor = Color.FromName(Lit_Parametres("BACK_GRP"))
            Case NatureControle.WIN
                ctrl.backcolor = Color.FromName(Lit_Parametres("BACK_WIN"))
                ctrl.forecolor = Color.FromName(Lit_Parametres("FORE_WIN"))
            Case NatureControle.TEXT
                ctrl.backcolor = Color.FromName(Lit_Parametres("BACK_TEXT"))
                ctrl.forecolor = Color.FromName(Lit_Parametres("FORE_TEXT"))
            Case NatureControle.TEXT_READ
                ctrl.backcolor = Color.FromName(Lit_Parametres("BACK_TEXT_READ"))
                ctrl.forecolor = Color.FromName(Lit_Parametres("FORE_TEXT_READ"))
            Case NatureControle.COMBO
                ctrl.backcolor = Color.FromName(Lit_Parametres("BACK_TEXT_READ"))
                ctrl.forecolor = Color.FromName(Lit_Parametres("FORE_TEXT_READ"))
            Case NatureControle.BTN
                ' The cast fails with an InvalidCastException if BTN is used on something other
                ' than a Button.
                Dim bctrl As Button = ctrl
                bctrl.BackColor = Color.FromName(Lit_Parametres("BACK_BTN"))
                bctrl.ForeColor = Color.FromName(Lit_Parametres("FORE_BTN"))
                If img <> "" Then
                    ' Image.FromFile reads the file immediately and throws if it is missing. The
                    ' extension is written in upper case here, so the file name has to match it on
                    ' a case-sensitive file system.
                    bctrl.Image = Image.FromFile(chemin_image + img + ".JPG")
                End If

            Case NatureControle.CHK
                ctrl.BackColor = Color.FromName(Lit_Parametres("BACK_BTN"))
                ctrl.ForeColor = Color.FromName(Lit_Parametres("FORE_BTN"))
            Case NatureControle.INTITULE
                ctrl.backcolor = Color.FromName(Lit_Parametres("BACK_INTITULE"))
                ctrl.forecolor = Color.FromName(Lit_Parametres("FORE_INTITULE"))
            Case NatureControle.GRID
                ' The GRID branch needs a DataGridView. It sets the background, the alternating
                ' rows, the normal rows and the header cells, each from its own pair of parameter
                ' keys.
                Dim gctrl As DataGridView = ctrl
                gctrl.BackgroundColor = Color.FromName(Lit_Parametres("BACKGROUND_GRID"))

                gctrl.AlternatingRowsDefaultCellStyle.BackColor = Color.FromName(Lit_Parametres("BACK_ALTROW_GRID"))
                gctrl.AlternatingRowsDefaultCellStyle.ForeColor = Color.FromName(Lit_Parametres("FORE_ALTROW_GRID"))

                gctrl.RowsDefaultCellStyle.BackColor = Color.FromName(Lit_Parametres("BACK_ROW_GRID"))
                gctrl.RowsDefaultCellStyle.ForeColor = Color.FromName(Lit_Parametres("FORE_ROW_GRID"))

                gctrl.ColumnHeadersDefaultCellStyle.BackColor = Color.FromName(Lit_Parametres("BACK_HEADER_GRID"))
                gctrl.ColumnHeadersDefaultCellStyle.ForeColor = Color.FromName(Lit_Parametres("FORE_HEADER_GRID"))
            ' NULL applies no colours; only the text and Tag handling above takes effect.
            Case NatureControle.NULL

        End Select

        Return Nothing
    End Function
    ''' <summary>
    ''' Fills the summary form with six scalar query results for the current Caisse: the total, sold
    ''' and returned quantities, then the same three amounts. Any query failure is fatal.
    ''' </summary>
    Public Function initDataCaisseGlobal()
        'init du filtre
        Dim da As New pointageDataSetTableAdapters.ventesTableAdapter

        Try

            VisuCaisseGlobal.ArticleTotal.Text = da.CaisseQteTotal(Caisse)
            VisuCaisseGlobal.articlesVendus.Text = da.CaisseQteVente(Caisse)
            VisuCaisseGlobal.ArticleRetour.Text = da.CaisseQteRetour(Caisse)

            ' Format "C" uses the currency format of the current culture, so the symbol and
            ' decimal mark follow the machine's settings.
            VisuCaisseGlobal.montant.Text = Format(da.CaisseMontantTotal(Caisse), "C")
            VisuCaisseGlobal.montantvendus.Text = Format(da.CaisseMontantVente(Caisse), "C")
            VisuCaisseGlobal.montantRetour.Text = Format(da.CaisseMontantRetour(Caisse), "C")
        Catch ex As Exception
            ErrBB(CodeMessage.recherchebddNOK, ApplicationAction.ENCOURS, ftpAction.LITREC, "", "", "etat caisse", ex, True, NiveauLOG.ZERO)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Labels the summary form. Tag VISU selects the viewing title 60000 and a quit image; any
    ''' other Tag selects the closing title 60001 and the cloture image. Each figure gets a caption
    ''' in the 60008 to 60013 range and a read-only box, which initDataCaisseGlobal fills.
    ''' </summary>
    Public Function initVisuCaisseGlobal()
        If VisuCaisseGlobal.Tag = "VISU" Then
            setControl(VisuCaisseGlobal, 60000, NatureControle.WIN)
            setControl(VisuCaisseGlobal.btnCloture, 0, NatureControle.BTN, "quitter")
        Else
            setControl(VisuCaisseGlobal, 60001, NatureControle.WIN)
            setControl(VisuCaisseGlobal.btnCloture, 0, NatureControle.BTN, "cloture")
        End If
        setControl(VisuCaisseGlobal.btndetail, 0, NatureControle.BTN, "articles")

        setControl(VisuCaisseGlobal.lblArticlesVendus, 60013, NatureControle.INTITULE)
        setControl(VisuCaisseGlobal.articlesVendus, 0, NatureControle.TEXT_READ)


        setControl(VisuCaisseGlobal.lblArticlesRetour, 60008, NatureControle.INTITULE)
        setControl(VisuCaisseGlobal.ArticleRetour, 0, NatureControle.TEXT_READ)

        setControl(VisuCaisseGlobal.lblArticlesTotal, 60009, NatureControle.INTITULE)
        setControl(VisuCaisseGlobal.ArticleTotal, 0, NatureControle.TEXT_READ)

        setControl(VisuCaisseGlobal.lblMontantvendus, 60010, NatureControle.INTITULE)
        setControl(VisuCaisseGlobal.montantvendus, 0, NatureControle.TEXT_READ)

        setControl(VisuCaisseGlobal.lblMontantRetour, 60011, NatureControle.INTITULE)
        setControl(VisuCaisseGlobal.montantRetour, 0, NatureControle.TEXT_READ)

        setControl(VisuCaisseGlobal.lblMontant, 60012, NatureControle.INTITULE)
        setControl(VisuCaisseGlobal.montant, 0, NatureControle.TEXT_READ)

        Return Nothing

    End Function


    ''' <summary>
    ''' Styles the main entry form. Image names such as encours or logo become files under
    ''' chemin_image. Captions use label ids in the 50000 range.
    ''' </summary>
    Public Function initLibelleMain()
        'menu
        setControl(saisie.encours, 0, NatureControle.BTN, "encours")
        setControl(saisie.btncloture, 0, NatureControle.BTN, "cloture")
        setControl(saisie.BtnManuel, 0, NatureControle.BTN, "selectionman")
        setControl(saisie.logo, 0, NatureControle.PCB, "logo")
        ' A CHK control keeps its label text and uses the button colour pair BACK_BTN and
        ' FORE_BTN.
        setControl(saisie.chkretour, 50024, NatureControle.CHK)

        'menu action
        setControl(saisie, 50005, NatureControle.WIN)
        setControl(saisie.lblCab, 50006, NatureControle.INTITULE)
        setControl(saisie.cab, 0, NatureControle.TEXT, "")
        setControl(saisie.lblcabfixe, 50021, NatureControle.INTITULE)
        setControl(saisie.cabfixe, 0, NatureControle.TEXT_READ, "")
        setControl(saisie.lblDescription, 50007, NatureControle.INTITULE)
        setControl(saisie.description, 0, NatureControle.TEXT_READ, "")
        setControl(saisie.lblreference, 50008, NatureControle.INTITULE)
        setControl(saisie.Reference, 0, NatureControle.TEXT_READ, "")
        setControl(saisie.lblTaille, 50009, NatureControle.INTITULE)
        setControl(saisie.taille, 0, NatureControle.TEXT_READ, "")
        setControl(saisie.lblCouleur, 50010, NatureControle.INTITULE)
        setControl(saisie.couleur, 0, NatureControle.TEXT_READ, "")
        setControl(saisie.lblPrix, 50025, NatureControle.INTITULE)
        setControl(saisie.prix, 0, NatureControle.TEXT_READ, "")
        ' libellepromo gets id 0, so only its colours change and its text is left as it is.
        setControl(saisie.libellepromo, 0, NatureControle.INTITULE)
        setControl(saisie.Prixsolde, 0, NatureControle.TEXT_READ, "")

        setControl(saisie.ActionMenu, 0, NatureControle.WIN)
        setControl(saisie.remontes, 50027, NatureControle.INTITULE)
        setControl(saisie.Descente, 50028, NatureControle.INTITULE)
        setControl(saisie.Inventaire, 50030, NatureControle.INTITULE)
        setControl(saisie.Retour, 50031, NatureControle.INTITULE)
        setControl(saisie.RetourDefectueux, 50032, NatureControle.INTITULE)

        Return Nothing
    End Function
    ''' <summary>
    ''' Loads the list of references into the manual entry form, then clears all three selections.
    ''' The colour and size lists stay disabled until InitDimensionSaisieManuelle runs for a chosen
    ''' reference.
    ''' </summary>
    Public Function initdataSaisieManuelle(ByVal f As saisiemanuelle)
        Try
            f.ReferenceTableAdapter.Fill(f.PointageDataSet.reference)
        Catch ex As Exception
            ErrBB(CodeMessage.chargetableNOK, ApplicationAction.ENCOURS, ftpAction.LOADTABLE, "", "", " saisie manuelle reference", ex, True, NiveauLOG.ZERO)
        End Try
        ' SelectedIndex -1 leaves the combo with no item selected after the data binding has
        ' filled it.
        f.Reference.SelectedIndex = -1
        f.Couleur.SelectedIndex = -1
        f.Couleur.Enabled = False
        f.Taille.SelectedIndex = -1
        f.Taille.Enabled = False
        Return Nothing
    End Function

    ''' <summary>
    ''' Styles the manual entry form. Its two buttons use the WIN colour pair and a label (80004 and
    ''' 80005) rather than the BTN colours and images.
    ''' </summary>
    Public Function initVisuSaisieManuelle(ByVal f As saisiemanuelle)
        setControl(f, 80000, NatureControle.WIN)
        setControl(f.lblReference, 80001, NatureControle.INTITULE)
        setControl(f.Reference, 0, NatureControle.COMBO)

        setControl(f.lblTaille, 80003, NatureControle.INTITULE)
        setControl(f.Taille, 0, NatureControle.COMBO)

        setControl(f.lblcolor, 80002, NatureControle.INTITULE)
        setControl(f.Couleur, 0, NatureControle.COMBO)
        setControl(f.btnQuitter, 80004, NatureControle.WIN)
        setControl(f.BtnOK, 80005, NatureControle.WIN)
        Return Nothing
    End Function
    ''' <summary>
    ''' Enables the colour and size lists and fills them with the values of one reference, then
    ''' clears both selections. action records which fill was running, so a fatal journal entry says
    ''' whether the colour or the size load failed.
    ''' </summary>
    Public Function InitDimensionSaisieManuelle(ByVal f As saisiemanuelle, ByVal reference As String)
        Dim action As String = ""
        f.Taille.Enabled = True
        f.Couleur.Enabled = True
        Try
            action = "Saisie manuelle (couleur)"
            f.CouleurTableAdapter.Fill(f.PointageDataSet.couleur, reference)
            action = "saisie manuelle (taille)"
            f.TailleTableAdapter.Fill(f.PointageDataSet.taille, reference)
        Catch ex As Exception
            ErrBB(CodeMessage.chargetableNOK, ApplicationAction.ENCOURS, ftpAction.LOADTABLE, "", "", action, ex, True, NiveauLOG.ZERO)
        End Try
        f.Taille.SelectedIndex = -1
        f.Couleur.SelectedIndex = -1
        Return Nothing
    End Function

    ''' <summary>
    ''' Sets the error grid's column headers from consecutive labels in column order: the first
    ''' column gets 40001, the second 40002, and so on. It also sets the window and the two buttons.
    ''' Tags are stored here as strings, whereas setControl stores numbers.
    ''' </summary>
    Public Function initLibelleErreur(ByVal f As erreur)
        Dim i As Integer = 0
        For Each column As DataGridViewColumn In f.journalErreur.Columns
            column.HeaderText = lit_libelle(40001 + i)
            i = i + 1
        Next
        f.Text = lit_libelle(40500)
        f.Tag = "40500"
        f.btnQuitter.Text = lit_libelle(50002)
        f.btnQuitter.Tag = "50002"
        f.btnMail.Text = lit_libelle(40501)
        f.btnMail.Tag = "40501"
        Return Nothing
    End Function

    ''' <summary>
    ''' Counts the lines of a text file by reading it to the end. The count becomes the progress-bar
    ''' maximum in majdata. An empty file gives 0, and a last line without a line break still counts
    ''' as a line.
    ''' </summary>
    Public Function LitNbLignes(ByVal local As String) As Integer
        Dim temp As Integer = 0
        Dim reader As New StreamReader(local)
        With reader
            Do Until .EndOfStream
                .ReadLine()
                temp = temp + 1
            Loop
            .Close()
        End With
        Return temp
    End Function
    Function afficheAvancement(ByVal maximum As Integer, ByVal value As Integer)
        If maximum = 0 And value = 0 Then
            saisie.avancement.Visible = False
            Return Nothing
        End If
        If maximum <> 0 Then
            saisie.avancement.Visible = True
            saisie.avancement.Maximum = maximum
        ElseIf maximum = 0 And value <> 0 Then
            ' Updating on every twentieth line only keeps the repaint cost low on large import
            ' files.
            If value Mod 20 = 0 Then
                saisie.avancement.Value = value
            End If
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs in two phases. First, when Ftp is True, each listed remote file is downloaded into
    ''' ftpCibleLocal and moved on the server into ftpDownloadBack. Second, every local file with
    ''' the configured extension is imported, and its first two letters pick the target: FA
    ''' products, DM dimensions, PV sale prices, TF promotions. It returns False only when the
    ''' connection or the listing fails; errors during the import are fatal.
    ''' </summary>
    Public Function majdata(ByVal Ftp As Boolean) As Boolean
        Dim ftpClient As New Rebex.Net.Ftp
        Dim da As New pointageDataSetTableAdapters.produitsTableAdapter
        Dim dt As New pointageDataSet.produitsDataTable
        Dim da_dim As New pointageDataSetTableAdapters.dimensionTableAdapter
        Dim dt_dim As New pointageDataSet.dimensionDataTable
        Dim da_promo As New pointageDataSetTableAdapters.promotionsTableAdapter
        Dim dt_promo As New pointageDataSet.promotionsDataTable
        Dim da_promoexc As New pointageDataSetTableAdapters.promotions_exceptionsTableAdapter
        Dim dt_promoexc As New pointageDataSet.promotions_exceptionsDataTable
        Dim liste As FtpList
        Dim item As FtpItem = Nothing
        Dim ftpFile As String = ""
        Dim ftpfileback As String = ""
        Dim localfile As String = ""
        Dim row As DataRow = Nothing
        Dim ligne() As String = Nothing
        Dim cab As String = ""
        Dim reference_produit As String = ""
        Dim reference_produit_sav As String = ""
        Dim description As String = ""
        Dim couleur As String = ""
        Dim taille As String = ""
        Dim initcab As Boolean = True
        Dim extension As String = getvaleur("extensionfichierMAG")
        Dim i As Integer = 0
        Dim datecreation As DateTime
        Dim datemiseajour As DateTime
        Dim typelignecurrent As String
        Dim table As String = ""
        Dim numero As Integer = 0
        Dim codegroupe As String = ""
        Dim libellegroupe As String = ""
        Dim cleligne As String = ""
        Dim NbEnreg As Integer
        Dim numeroligne As Integer = 0
        Dim code_tarif As String = Nothing
        Dim code_evenement_promo As String = Nothing
        Dim code_sku As String = Nothing
        Dim code_magasin As String = Nothing
        Dim prixvente As String = Nothing
        Dim zone As String = Nothing
        Dim dateFMAJ As String = Nothing
        Dim vdatedebut As DateTime
        Dim vdatefin As DateTime

        ' Connect and login failures are journaled as non-fatal. The function then returns False
        ' without touching local files, so the import phase is skipped as well.
        If Ftp = True Then
            Try
                ftpClient.Connect(ftpHost)
                ftpClient.Login(ftpUser, ftpPwd)
            Catch ex As FtpException
                ErrBB(CodeMessage.connectionNOK, ApplicationAction.TEST, ftpAction.LOGIN, "", "", "", ex, False, NiveauLOG.ZERO)
                Return False
            End Try
            'recuperation de la liste des fichiers
            Try
                ' ASCII transfers let the FTP client convert line endings. The supplier text files
                ' therefore arrive with local line breaks.
                ftpClient.TransferType = FtpTransferType.ASCII
                ' The remote folder is configured with backslashes and converted to the unix
                ' separator here. With unix set to /, a value like in\data becomes in/data.
                ftpClient.ChangeDirectory(ftpDownload.Replace("\", unix))
                liste = ftpClient.GetList
            Catch ex As FtpException
                ErrBB(CodeMessage.getlistNOK, ApplicationAction.MAJIMPORT, ftpAction.GETLIST, ftpDownload, "", "", ex, False, NiveauLOG.ZERO)
                ftpClient.Disconnect()
                Return False
            End Try
            ' An empty remote folder is only noted at level UN. The import phase below still runs
            ' and picks up any local files left from earlier runs.
            If liste.Count = 0 Then
                ErrBB(CodeMessage.fichiervideOK, ApplicationAction.MAJIMPORT, ftpAction.GETLIST, "", "", "", Nothing, False, NiveauLOG.UN)
                ftpClient.Disconnect()
            Else
                liste.Sort()
                RemoveHandler ftpClient.TransferProgress, AddressOf client_transferProgress
                ' Remove then Add keeps a single subscription on this client. The handler moves
                ' the bar by bytes transferred, against the Maximum set from item.Size.
                AddHandler ftpClient.TransferProgress, AddressOf client_transferProgress
                For Each item In liste
                    ' i counts every list entry, folders and skipped names included. The display
                    ' therefore reads, for example, <label>3 / 10 while the fourth entry is being
                    ' handled.
                    saisie.information.Text = lit_libelle(50011) & String.Format("{0:#0} / {1:##}", i, liste.Count)
                    Application.DoEvents()
                    ' Only files pass. IndexOf gives 0 only when the name starts with the
                    ' extension text, and -1 when the text does not appear at all, so any name
                    ' that does not begin with it is downloaded.
                    If item.IsFile = True And item.Name.IndexOf(extension) <> 0 Then
                        afficheAvancement(item.Size, 0)
                        ftpFile = ftpDownload + "\" + item.Name
                        ftpFile = ftpFile.Replace("\", unix)
                        localfile = ftpCibleLocal + "\" + item.Name
                        ftpfileback = ftpDownloadBack + "\" + item.Name
                        ftpfileback = ftpfileback.Replace("\", unix)
                        ' The rename runs only after GetFile succeeded. A failed download leaves
                        ' the remote file where it is, so the next run tries it again.
                        Try
                            ftpClient.GetFile(ftpFile, localfile)
                            ftpClient.Rename(ftpFile, ftpfileback)
                            ErrBB(CodeMessage.downloadOK, ApplicationAction.MAJIMPORT, ftpAction.GETFILE, ftpFile, localfile, "", Nothing, False, NiveauLOG.UN)
                        Catch ex As FtpException
                            ErrBB(CodeMessage.downloadNOK, ApplicationAction.MAJIMPORT, ftpAction.GETFILE, ftpFile, localfile, "", ex, False, NiveauLOG.UN)
                            initcab = False
                            Try
                                ' A failed transfer can leave a partial local file behind. It is
                                ' sent to the recycle bin so the import phase does not load it,
                                ' and any error while deleting is ignored.
                                My.Computer.FileSystem.DeleteFile(localfile, FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.SendToRecycleBin)
                            Catch
                            End Try
                        End Try
                    End If
                    i = i + 1
                Next
                afficheAvancement(0, 0)
                AfficheMessage("", 0)
                ftpClient.Disconnect()
            End If
        End If
        ' The bar is shown again for the import phase; each file sets its own Maximum through
        ' afficheAvancement.
        saisie.avancement.Visible = True
        i = 0
        'importation des fichiers
        datecreation = Now
        ' datecreation holds one timestamp for the whole run, so every row added or touched in
        ' this call carries the same value. New rows also get a fixed placeholder update date.
        datemiseajour = CDate("01/01/1900")
        ' Only the top-level folder is scanned. This includes files just downloaded and any
        ' unrenamed files from earlier runs.
        For Each localfile In My.Computer.FileSystem.GetFiles(ftpCibleLocal, Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly, "*" + extension)
            'determination de la table cible
            typelignecurrent = IO.Path.GetFileName(localfile).Substring(0, 2)
            ' The first two characters of the file name, in any case, select the target table;
            ' names shorter than two characters throw here. FA, DM and TF preload their tables for
            ' the key lookups below. PV writes directly through SQL and loads nothing.
            Select Case typelignecurrent.ToUpper
                Case "FA"
                    AfficheMessage("Produits", 0)
                    NbEnreg = LitNbLignes(localfile)
                    da.Fill(dt)
                Case "DM"
                    AfficheMessage("Dimension", 0)
                    NbEnreg = LitNbLignes(localfile)
                    da_dim.Fill(dt_dim)
                Case "PV"
                    AfficheMessage("prix de vente", 0)
                    NbEnreg = LitNbLignes(localfile)
                Case "TF"
                    AfficheMessage("Evenement promotionnel", 0)
                    NbEnreg = LitNbLignes(localfile)
                    da_promo.FillBy(dt_promo)
                    da_promoexc.Fill(dt_promoexc)
                Case Else
                    ' An unknown prefix shows a box and skips the file without renaming it, so the
                    ' same box appears again on every later run.
                    affirmation("aucun traitement n'est prévu pour le fichier " + localfile)
                    Continue For
            End Select
            ' The bar's maximum is the file's line count. afficheAvancement then moves it every 20
            ' lines during the loop.
            afficheAvancement(NbEnreg, 0)
            ' Encoding.Default reads the files in the system's ANSI code page, not UTF-8, so
            ' accented text keeps its characters only if the supplier uses that code page.
            Dim sr As StreamReader = New StreamReader(localfile, System.Text.Encoding.Default)
            numeroligne = 0
            Do While Not sr.EndOfStream
                numeroligne += 1
                afficheAvancement(0, numeroligne)

                Try
                    ' Fields are split on tabs and read by index below; a line with fewer fields
                    ' than expected throws in the next Try and is fatal.
                    ligne = Split(sr.ReadLine, vbTab)
                Catch ex As FileIO.MalformedLineException
                    ErrBB(CodeMessage.fichierlectureNOK, ApplicationAction.TEST, ftpAction.LITREC, localfile, "", "", ex, True, NiveauLOG.ZERO)
                End Try
                Try
                    Select Case typelignecurrent.ToUpper
                        Case "FA"
                            Select Case format_produit
                                ' The V1.0 layout has five columns in a fixed order: reference,
                                ' description, barcode, size, colour.
                                Case "V1.0"
                                    reference_produit = ligne(0)
                                    description = ligne(1)
                                    cab = ligne(2)
                                    taille = ligne(3)
                                    couleur = ligne(4)
                                ' V2.0 lines start with a record type. Only FA records are used;
                                ' any other record is skipped with Continue Do. The fields are
                                ' read from columns 1, 3, 36, 37 and 40.
                                Case "V2.0"
                                    Select Case ligne(0)
                                        Case "FA"
                                            reference_produit = ligne(1)
                                            description = ligne(3)
                                            cab = ligne(36)
                                            taille = ligne(37)
                                            couleur = ligne(40)
                                        Case Else
                                            Continue Do
                                    End Select

                            End Select
                            ' The barcode is the product key. dt is filled once per file and also
                            ' holds rows added earlier in this loop, so a barcode repeated in one
                            ' file updates the row instead of adding a second one.
                            table = "produits"
                            cleligne = cab
                            ' cleligne carries the line's key into the journal's free-text
                            ' field if a later step fails.
                            row = dt.FindBycab(cab)
                        Case "DM"
                            ' numero is an Integer, so a non-numeric first field throws here. That
                            ' reaches the Catch and is fatal, with cleligne naming the last key
                            ' read.
                            numero = ligne(0)
                            codegroupe = ligne(1)
                            libellegroupe = ligne(2)
                            table = "dimension"
                            cleligne = numero.ToString + "/" + codegroupe
                            ' Dimensions are keyed on the pair (numero, codegroupe). cleligne
                            ' holds both, for example 12/ABC, for the journal.
                            row = dt_dim.FindBynumerocode(numero, codegroupe)
                        Case "PV"
                            code_tarif = ligne(0)
                            code_evenement_promo = ligne(1)
                            ' Only lines for the configured standard tariff are kept, and lines
                            ' whose event code is <ACTUEL> are skipped. The remaining PV lines are
                            ' replaced in the database line by line.
                            If code_tarif <> std_tarif Then Continue Do
                            If code_evenement_promo = "<ACTUEL>" Then Continue Do
                            reference_produit = ligne(2)
                            code_sku = ligne(3)
                            cab = ligne(4)
                            code_magasin = ligne(5)
                            prixvente = ligne(6)
                            table = "prix_vente"
                            ' The delete runs once each time the reference changes from the
                            ' previous line. A file with lines A, A, B deletes A once, inserts two
                            ' rows, then deletes B and inserts one. This relies on the lines of
                            ' one reference being consecutive in the file.
                            If reference_produit <> reference_produit_sav Then
                                varglobale.SQL.SetTableau(varglobale.where, True, New String() {"reference_produit", "=", litteralSQL(reference_produit), "code_tarif", "=", litteralSQL(code_tarif), "code_evenement_promo", "=", litteralSQL(code_evenement_promo), "code_magasin", "=", litteralSQL(code_magasin)})
                                varglobale.SQL.Supprime_ligne(table, varglobale.errmes, varglobale.where)
                                reference_produit_sav = reference_produit
                            End If
                            varglobale.SQL.SetTableau(varglobale.nomChamps, True, New String() {"code_tarif", "code_evenement_promo", "reference_produit", "code_sku", "cab", "code_magasin", "prix_vente", "datecreation"})
                            ' Each value goes through litteralSQL, so quotes are doubled. The
                            ' creation time is Now converted to text and wrapped in quotes.
                            varglobale.SQL.SetTableau(varglobale.valeurs, True, New String() {litteralSQL(code_tarif), litteralSQL(code_evenement_promo), litteralSQL(reference_produit), litteralSQL(code_sku), litteralSQL(cab), litteralSQL(code_magasin), litteralSQL(prixvente), varglobale.SQL.EntreCaracteres(Now, "'", "'")})
                            ' PV has no branch in the add and update blocks below. After this
                            ' insert nothing more is done for the line, and the Update step at the
                            ' end of the file does nothing for PV.
                            varglobale.SQL.insert_table(table, varglobale.nomChamps, varglobale.errmes, varglobale.valeurs)
                        Case "TF"
                            ' TF files are read in order. An EVE line (other than PB) declares an
                            ' event and stores its code in code_eve. The EME lines that follow
                            ' belong to that event and carry store-level exceptions. Lines of any
                            ' other tariff than TPVEU are skipped.
                            If ligne(1) <> "TPVEU" Then Continue Do
                            If ligne(2) = "EVE" And ligne(1) = "TPVEU" And ligne(3) <> "PB" Then
                                code_tarif = ligne(1)
                                code_evenement_promo = ligne(3)
                                zone = ligne(4)
                                dateFMAJ = ligne(5)
                                ' The dates are converted from text into DateTime variables with
                                ' the current culture, so the supplier's date format has to match
                                ' the machine's settings, otherwise the line is fatal.
                                vdatedebut = ligne(6)
                                vdatefin = ligne(7)
                                table = "promotions"
                                row = dt_promo.FindBycode_tarifcode_evenement(code_tarif, code_evenement_promo)
                                code_eve = code_evenement_promo
                            Else
                                If ligne(2) = "EME" Then
                                    code_tarif = ligne(1)
                                    code_magasin = ligne(3)
                                    vdatedebut = ligne(4)
                                    vdatefin = ligne(5)
                                    table = "promotions_exceptions"
                                    ' An exception is keyed on (tariff, current event code,
                                    ' store), so it depends on the EVE line read before it in the
                                    ' same file.
                                    row = dt_promoexc.FindBycode_tarifcode_evenementstock(code_tarif, code_eve, code_magasin)
                                Else
                                    Continue Do
                                End If
                            End If
                    End Select

                Catch ex As Exception
                    ErrBB(CodeMessage.recherchebddNOK, ApplicationAction.TEST, ftpAction.RECHERCHEBDD, localfile, table, cleligne, ex, True, NiveauLOG.ZERO)
                End Try
                ' row comes from this line's key lookup: Nothing means the line is added to the
                ' in-memory table, otherwise the found row is updated. Nothing is written to the
                ' database until the Update after the loop.
                If row Is Nothing Then
                    Try
                        Select Case typelignecurrent.ToUpper
                            Case "DM"
                                table = "dimension"
                                cleligne = ""
                                dt_dim.AdddimensionRow(numero, codegroupe, libellegroupe, datecreation, datemiseajour)
                            Case "FA"
                                table = "produits"
                                cleligne = ""
                                dt.AddproduitsRow(reference_produit, description, cab, couleur, taille, datecreation, datemiseajour)
                            Case "TF"
                                If ligne(2) = "EVE" And ligne(1) = "TPVEU" And ligne(3) <> "PB" Then
                                    table = "promotions"
                                    cleligne = ""
                                    dt_promo.AddpromotionsRow(code_tarif, code_evenement_promo, zone, dateFMAJ, vdatedebut, vdatefin)
                                Else
                                    ' An EME line is only added once an event code has been seen;
                                    ' before any EVE line, code_eve is empty and the line is
                                    ' ignored.
                                    If code_eve <> "" Then
                                        If ligne(2) = "EME" Then
                                            table = "promotions_exceptions"
                                            cleligne = ""
                                            dt_promoexc.Addpromotions_exceptionsRow(code_tarif, code_eve, code_magasin, vdatedebut, vdatefin)

                                        End If

                                    End If
                                End If

                        End Select
                    Catch ex As Exception
                        ErrBB(CodeMessage.addrecNOK, ApplicationAction.TEST, ftpAction.ADDRECBDD, localfile, table, cleligne, ex, True, NiveauLOG.ZERO)
                    End Try
                Else
                    Try
                        Select Case typelignecurrent.ToUpper
                            Case "DM"
                                table = "dimension"
                                cleligne = ""
                                row.BeginEdit()
                                ' Columns are set by position. Reordering the columns in the typed
                                ' dataset changes which fields these index numbers overwrite.
                                row(2) = libellegroupe
                                row(4) = datecreation
                                row.EndEdit()
                            Case "FA"
                                table = "produits"
                                cleligne = ""
                                row.BeginEdit()
                                ' An existing product only gets a new description and timestamp;
                                ' its reference, size and colour from the file are not applied.
                                row(2) = description
                                row(7) = datecreation
                                row.EndEdit()
                            Case "TF"
                                If ligne(2) = "EVE" And ligne(1) = "TPVEU" And ligne(3) <> "PB" Then
                                    table = "promotions"
                                    cleligne = ""
                                    row.BeginEdit()
                                    row.Item("date_debut_evenement") = vdatedebut
                                    row.Item("date_fin_evenement") = vdatefin
                                    row.EndEdit()
                                Else
                                    If ligne(2) = "EME" Then
                                        table = "promotions_exceptions"
                                        cleligne = ""
                                        row.BeginEdit()
                                        row.Item("date_debut_evenement") = vdatedebut
                                        row.Item("date_fin_evenement") = vdatefin
                                        row.EndEdit()
                                    End If
                                End If

                        End Select

                    Catch ex As Exception
                        initcab = False
                        ErrBB(CodeMessage.majrecNOK, ApplicationAction.TEST, ftpAction.UPDATERECBDD, localfile, table, cleligne, ex, True, NiveauLOG.ZERO)
                    End Try

                End If
            Loop
            ' The reader is closed before the rename below; an open file could not be renamed.
            sr.Close()
            afficheAvancement(0, 0)

            AfficheMessage(lit_libelle(50013), 0)
            ' One adapter Update per file sends all the added and modified rows at once. For TF,
            ' promotions are saved before their exceptions, and table is set before each call so
            ' the journal names the one that failed.
            Try
                Select Case typelignecurrent.ToUpper
                    Case "FA"
                        table = "produits"
                        da.Update(dt)
                    Case "DM"
                        table = "dimension"
                        da_dim.Update(dt_dim)
                    Case "TF"
                        table = "promotions"
                        da_promo.Update(dt_promo)
                        table = "promotions_exceptions"
                        da_promoexc.Update(dt_promoexc)
                End Select
                ' A success entry is written for every file, PV included, whose lines were already
                ' saved during the loop.
                ErrBB(CodeMessage.majBDDOK, ApplicationAction.MAJIMPORT, ftpAction.MAJBDD, localfile, table, "", Nothing, False, NiveauLOG.ZERO)
            Catch ex As Exception
                initcab = False
                ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJIMPORT, ftpAction.MAJBDD, localfile, table, "", ex, True, NiveauLOG.ZERO)
            End Try
            AfficheMessage("", 0)

            Try
                Dim info As New FileInfo(localfile)
                ' RenameFile takes a bare name, so info.Name is used. For example, FA001.txt
                ' becomes FA001.txt.PROC in the same folder, marking it as processed. A rename
                ' failure is ignored, and the file is imported again on the next run.
                My.Computer.FileSystem.RenameFile(localfile, info.Name + ".PROC")
            Catch ex As Exception

            End Try
        Next
        AfficheMessage("", 0)

        Return True

    End Function
    ''' <summary>
    ''' Makes a quoted SQL literal: Nothing becomes '', and inner quotes are doubled, so O'Neil
    ''' gives 'O''Neil'.
    ''' </summary>
    Private Function litteralSQL(ByVal valeur As String) As String
        If valeur Is Nothing Then valeur = ""
        Return varglobale.SQL.EntreCaracteres(valeur.Replace("'", "''"), "'", "'")
    End Function
    ''' <summary>
    ''' Moves the progress bar by the bytes transferred so far. The Maximum was set from the file
    ''' size just before the transfer, which keeps the value within range.
    ''' </summary>
    Public Sub client_transferProgress(ByVal sender As Object, ByVal e As Rebex.Net.FtpTransferProgressEventArgs)
        saisie.avancement.Value = e.BytesTransfered

    End Sub
    ''' <summary>
    ''' Exports sales that have not been exported yet as a tab-separated file in ftpRetourLocal.
    ''' When FTP is on, the file is uploaded, the local copy deleted and the sales marked as
    ''' exported. With FTP off, the file stays local and the sales stay unmarked, so the next call
    ''' exports them again in a new file.
    ''' </summary>
    Public Function buildventes() As Boolean
        Dim ftpClient As New Rebex.Net.Ftp
        'recupe des lignes de ventes dans la table vente
        ''construction d'un fichier local sous le dossier ftvente du fichier de configuration avec le nomn du magasin, 
        ''le numero de session le prefix ficheirvente_ le nom du magasin et le prefix du fichier retour
        Dim dt_vente As New pointageDataSet.ventesDataTable
        Dim da_vente As New pointageDataSetTableAdapters.ventesTableAdapter
        Dim idmagasin As String = getvaleur("MAGASIN")
        Dim sw As IO.StreamWriter = Nothing
        Dim nomfichier As String, cheminCompletFichierLocal As String, cheminCompletFichierDistant As String
        Dim lignefichier As String
        Dim prixvente As String

        ' A load failure is fatal. The Return after it only runs if ErrBB returned.
        Try
            da_vente.FillAexporter(dt_vente)
        Catch ex As Exception
            ErrBB(CodeMessage.chargetableNOK, ApplicationAction.MAJEXPORT, ftpAction.LOADTABLE, "", "", "ventes", ex, True, NiveauLOG.ZERO)
            Return True
        End Try
        ' No sales to export is not an error: it is logged at level UN and the function returns
        ' True without creating a file.
        If dt_vente.Count = 0 Then
            ErrBB(CodeMessage.fichiervideOK, ApplicationAction.MAJEXPORT, ftpAction.PUTFILE, "", "", "", Nothing, False, NiveauLOG.UN)
            Return True

        End If
        'formation des noms de fichier

        nomfichier = getvaleur("magasin") + "_" + getvaleur("prefixfichierventes") + "_" + Format(Now, "yyyyMMddHHmmss") + getvaleur("extensionfichierMag")
        ' The name is store_prefix_timestamp plus the extension. The timestamp goes down to
        ' seconds, so two exports in the same second would get the same name.
        cheminCompletFichierLocal = getvaleur("ftpRetourLocal") + "\" + nomfichier

        saisie.information.Text = "Création du fichier loval " + cheminCompletFichierLocal
        Application.DoEvents()
        Try
            sw = New StreamWriter(cheminCompletFichierLocal)
            sw.AutoFlush = True
        Catch ex As Exception
            ErrBB(CodeMessage.FichierCreationNOK, ApplicationAction.MAJEXPORT, ftpAction.OPENFILE, cheminCompletFichierLocal, "", "", ex, True, NiveauLOG.ZERO)
            Return True
        End Try
        Try
            For Each row As DataRow In dt_vente.Rows
                ' The price is formatted with #.00 and any comma becomes a dot, so the decimal
                ' mark is always a dot. Under a French culture 12.5 gives 12,50 and then 12.50;
                ' 0.5 gives ,50 and then .50, because # drops the leading zero.
                prixvente = Format(row("PV_TTC"), "#.00").Replace(",", ".")
                ' Each line holds six fields: store, sale index, barcode, sale date, quantity,
                ' price. The date and quantity use the default conversion to text.
                lignefichier = idmagasin + vbTab & row("index") & vbTab & row("codebarre") & vbTab & row("datevente") & vbTab & row("quantite") & vbTab & prixvente
                sw.WriteLine(lignefichier)
            Next
            sw.Close()
            saisie.information.Text = "fermeture du fichier local " + cheminCompletFichierLocal
            Application.DoEvents()
        Catch ex As Exception
            ' A write failure closes and deletes the partial file, so no truncated export is left
            ' for a later upload, and then stops through ErrBB.
            Try
                sw.Close()
                My.Computer.FileSystem.DeleteFile(cheminCompletFichierLocal)
            Catch
            End Try
            ErrBB(CodeMessage.fichierEcritureNOK, ApplicationAction.MAJEXPORT, ftpAction.WRITEFILE, cheminCompletFichierLocal, "", "", ex, True, NiveauLOG.ZERO)
            Return False
        End Try

        cheminCompletFichierDistant = (getvaleur("ftpupload") + "\" + nomfichier).Replace("\", unix)
        ' Every failure from here on deletes the local file, so the sales stay unmarked and are
        ' written again next time. A connection failure is non-fatal, while a login failure is
        ' fatal.
        If ftp_acces Then
            Try
                ftpClient.Connect(ftpHost)

            Catch ex As Rebex.Net.FtpException
                Try
                    My.Computer.FileSystem.DeleteFile(cheminCompletFichierLocal)
                Catch
                End Try
                ErrBB(CodeMessage.connectionNOK, ApplicationAction.MAJEXPORT, ftpAction.LOGIN, "", "", "connection", Nothing, False, NiveauLOG.ZERO)
                Return False

            End Try
            Try
                ftpClient.Login(ftpUser, ftpPwd)
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.DeleteFile(cheminCompletFichierLocal)
                Catch
                End Try
                ErrBB(CodeMessage.connectionNOK, ApplicationAction.MAJEXPORT, ftpAction.LOGIN, "", "", "identification", ex, True, NiveauLOG.ZERO)
                Return False
            End Try
            saisie.information.Text = "Ouverture du FTP réussie"
            Application.DoEvents()
            Try
                ' The remote path was built from ftpupload with backslashes turned into the unix
                ' separator.
                ftpClient.PutFile(cheminCompletFichierLocal, cheminCompletFichierDistant)
                ErrBB(CodeMessage.uploadOK, ApplicationAction.MAJEXPORT, ftpAction.PUTFILE, cheminCompletFichierLocal, cheminCompletFichierDistant, "", Nothing, False, NiveauLOG.UN)
            Catch ex As Exception
                Try
                    My.Computer.FileSystem.DeleteFile(cheminCompletFichierLocal)
                Catch

                End Try
                ErrBB(CodeMessage.uploadNOK, ApplicationAction.MAJEXPORT, ftpAction.PUTFILE, cheminCompletFichierLocal, cheminCompletFichierDistant, "", ex, False, NiveauLOG.ZERO)
                ftpClient.Disconnect()
                Return False
            End Try
            saisie.information.Text = "fichier des ventes transféré avec succès"
            Application.DoEvents()
            ' The local copy is only deleted after the upload worked; an error during that delete
            ' is ignored.
            Try
                My.Computer.FileSystem.DeleteFile(cheminCompletFichierLocal)

            Catch ex As Exception

            End Try
            'enregistrement reussite
            Try
                ' Marking the sales as exported comes last. If it fails, the uploaded file is
                ' removed again so the same sales are not delivered twice when they are exported
                ' next time, and then ErrBB ends the application.
                da_vente.UpdateExport()
            Catch ex As Exception
                Try
                    ftpClient.DeleteFile(cheminCompletFichierDistant)
                Catch ex1 As Exception

                End Try
                ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJEXPORT, ftpAction.MAJBDD, "", "", "ventes", ex, True, NiveauLOG.ZERO)
                Return False
            End Try
            ftpClient.Disconnect()
        End If

        saisie.information.Text = "fIn des opérations de transfert "
        Application.DoEvents()
        Return True
    End Function
    ''' <summary>
    ''' Shows the red or green light image on the main form and keeps the state in its Tag so it can
    ''' be read back. Any other feu value changes nothing.
    ''' </summary>
    Public Function affichefeu(ByVal feu As feu)
        Select Case feu
            Case globals.feu.ROUGE
                saisie.feu.Image = My.Resources.Resource1.rouge
                saisie.feu.Tag = globals.feu.ROUGE
            Case globals.feu.VERT
                saisie.feu.Image = My.Resources.Resource1.vert
                saisie.feu.Tag = globals.feu.VERT
        End Select
        Application.DoEvents()
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the sale price table into the form's own dataset while label 3007 is shown. A load
    ''' failure is fatal, so the returned True only means the load finished.
    ''' </summary>
    Public Function initProduits(ByVal f As saisie) As Boolean
        Dim dap As New pointageDataSetTableAdapters.prix_venteTableAdapter

        AfficheMessage(lit_libelle(3007), 0)
        Try
            dap.Fill(f.PointageDataSet.prix_vente)
        Catch ex As Exception
            ErrBB(CodeMessage.chargetableNOK, ApplicationAction.START, ftpAction.LOADTABLE, "produits", "", "", ex, True, NiveauLOG.ZERO)
        End Try
        AfficheMessage("", 0)

        Return True
    End Function


    ''' <summary>
    ''' Yes/No question box with no title; callers compare the result with MsgBoxResult.Yes or No.
    ''' </summary>
    Public Function question(ByVal message As String) As MsgBoxResult
        Return MsgBox(message, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "")
    End Function
    ''' <summary>
    ''' Exclamation box with no title. The returned MsgBoxResult is not used by the callers in this
    ''' module.
    ''' </summary>
    Public Function affirmation(ByVal message As String)
        Return MsgBox(message, MsgBoxStyle.Exclamation, "")
    End Function
    ''' <summary>
    ''' Reads the second column of the parametres row for param and gives an empty string when the
    ''' value is a database null. Errors during the lookup are fatal through ErrBB.
    ''' </summary>
    Public Function getvaleur(ByVal param As String) As String
        Dim row As DataRow
        Dim ret As String = ""
        Try
            row = parametres.FindBychamp(param)
            ' IIf evaluates both branches before it chooses one, so the inner expression is
            ' computed even when row is Nothing.
            ret = IIf(row Is Nothing, "", IIf(IsDBNull(row(1)), "", row(1)))
        Catch ex As Exception
            ErrBB(CodeMessage.parametresNOK, ApplicationAction.START, ftpAction.LITLIBELLE, "", "", param, ex, True, NiveauLOG.ZERO)
        End Try
        Return ret
    End Function
    ''' <summary>
    ''' Writes a new value for one parameter, then reloads every parameter and the globals taken
    ''' from them. The key goes to the update twice, as new key and as original key, with oldvalue
    ''' as the original value.
    ''' </summary>
    Public Function setvaleur(ByVal param As String, ByVal newvalue As String, ByVal oldvalue As String)
        Dim da As New pointageDataSetTableAdapters.parametresTableAdapter

        da.Update(param, newvalue, param, oldvalue)
        initParametres()
        Return Nothing
    End Function
    ''' <summary>
    ''' Sets the main information label to label 50014 when status is True and 50015 otherwise.
    ''' </summary>
    Public Function pretasaisir(ByVal f As saisie, ByVal status As Boolean)
        If status = True Then
            f.information.Text = lit_libelle(50014)
        Else
            f.information.Text = lit_libelle(50015)
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Styles the sales detail form and names the first eight grid columns with labels 70001 to
    ''' 70008 in order; the grid must have at least eight columns.
    ''' </summary>
    Public Function initVisuCaisseDetail(ByVal f As DetailCaisse)
        setControl(f, 70000, NatureControle.WIN)
        setControl(f.Ventescompletes, 0, NatureControle.GRID)
        setControl(f.btnQuitter, 0, NatureControle.BTN, "quitter")
        setControl(f.BtnImprimer, 0, NatureControle.BTN, "impression")
        setControl(f.btnSupprimer, 0, NatureControle.BTN, "supprimer")

        For i As Integer = 0 To 7
            f.Ventescompletes.Columns(i).HeaderText = lit_libelle(70001 + i)
        Next
        Return Nothing

    End Function
    ''' <summary>
    ''' Refills the detail grid's table with the sales of globals.Caisse; a failure is fatal.
    ''' deletevisucaissedetail calls it again to refresh the grid.
    ''' </summary>
    Public Function initDataCaisseDetail(ByVal f As DetailCaisse) As Boolean
        Try
            f.VentescompletesTableAdapter.Fill(f.PointageDataSet.ventescompletes, globals.Caisse)
        Catch ex As Exception
            ErrBB(CodeMessage.chargetableNOK, ApplicationAction.ENCOURS, ftpAction.LOADTABLE, "", "", "visu caisse", ex, True, NiveauLOG.ZERO)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Deletes the sale in the grid's current row after a confirmation. The grid cells give the
    ''' barcode (cell 1) and the sale index (cell 6). The whole ventes table is loaded, the row
    ''' found by index is deleted and saved, and both the summary and the detail views are
    ''' refreshed.
    ''' </summary>
    Public Function deletevisucaissedetail(ByVal f As DetailCaisse, ByVal dg As DataGridView)
        Dim da As New pointageDataSetTableAdapters.ventesTableAdapter
        Dim dt As New pointageDataSet.ventesDataTable
        Dim row As pointageDataSet.ventesRow
        Dim vente As DataGridViewRow = dg.CurrentRow
        Dim message As String
        Dim index As Integer
        Dim codebarre As String
        ' A row whose eighth cell holds 1 cannot be deleted; label 70012 is shown and nothing
        ' changes.
        If vente.Cells(7).Value = 1 Then
            affirmation(lit_libelle(70012))
            Return Nothing
        End If
        codebarre = vente.Cells(1).Value
        message = lit_libelle(70013) & " (" & codebarre & ") ?"
        If question(message) = MsgBoxResult.No Then Return Nothing
        ' The index from cell 6 is the key used by FindByindex below.
        index = vente.Cells(6).Value
        Try
            da.Fill(dt)
        Catch ex As Exception
            ErrBB(CodeMessage.chargetableNOK, ApplicationAction.ENCOURS, ftpAction.LOADTABLE, "", "", "Ventes (Suppression)", ex, True, NiveauLOG.ZERO)
        End Try
        Try
            ' An index that is not found gives Nothing, and Delete on it throws. That reaches the
            ' Catch, which is fatal.
            row = dt.FindByindex(index)
            row.Delete()
            da.Update(dt)
            ErrBB(CodeMessage.majBDDOK, ApplicationAction.ENCOURS, ftpAction.MAJBDD, "", "", "supression ligne de vente réussie (" + codebarre + ")", Nothing, False, NiveauLOG.UN)
        Catch ex As Exception
            ErrBB(CodeMessage.majBDDNOK, ApplicationAction.ENCOURS, ftpAction.MAJBDD, "", "", "suppression ligne de vente", ex, True, NiveauLOG.ZERO)
        End Try
        initDataCaisseGlobal()
        initDataCaisseDetail(f)
        Return Nothing
    End Function
    ''' <summary>
    ''' Prepares the return or count form for one nature. Each nature has its own label block:
    ''' INVENT starts at 90000, RET at 100000, RETDEF at 110000, and every caption is an offset from
    ''' that start. The number of open headers decides the mode: 0 shows creation, 1 reloads that
    ''' document into the grid, more returns False.
    ''' </summary>
    Public Function initRetourProduits(ByVal f As retourProduits, ByVal nature As typeretour) As Boolean
        Dim dahead As New pointageDataSetTableAdapters.retour_enteteTableAdapter
        Dim dthead_table As New pointageDataSet.retour_enteteDataTable
        Dim dthead_row As pointageDataSet.retour_enteteRow = Nothing
        Dim daligne As New pointageDataSetTableAdapters.retourTableAdapter
        Dim dataligne As New pointageDataSet.retourDataTable
        ' Template for one grid row in column order: check box, reference, description, size,
        ' colour, quantity, barcode, zone. The strings are placeholders replaced before each
        ' Rows.Add.
        Dim dbrow() As String = {"sup", "ref", "des", "taille", "couleur", "qte", "CAB", "zone"}
        Dim rowAligne As pointageDataSet.retourRow = Nothing
        Dim nb As Integer
        Dim startcode As Integer
        Select Case nature
            Case typeretour.INVENT
                startcode = 90000
            Case typeretour.RET
                startcode = 100000
            Case typeretour.RETDEF
                startcode = 110000
            Case Else
                Return False

        End Select
        ' The header query takes 0 and the nature. nb counts the matching headers and decides
        ' which layout is used below.
        dahead.FillExisteRetour(dthead_table, 0, nature)
        nb = dthead_table.Rows.Count
        setControl(f, startcode, NatureControle.WIN)
        'btn
        setControl(retourProduits.btnSupLigne, 0, NatureControle.BTN, "supprimer")
        setControl(retourProduits.btnCreer, 0, NatureControle.BTN, "creer")
        setControl(retourProduits.btnPrint, 0, NatureControle.BTN, "impression")
        setControl(retourProduits.btnSave, 0, NatureControle.BTN, "sauvegarder")
        setControl(retourProduits.btnQuitter, 0, NatureControle.BTN, "quitter")
        setControl(retourProduits.btnValider, 0, NatureControle.BTN, "valider")
        setControl(retourProduits.btnAnnuler, 0, NatureControle.BTN, "annuler")

        setControl(f.LblIdRetour, startcode + 1, NatureControle.INTITULE)
        setControl(f.GrpEntete, startcode + 2, NatureControle.GRP)
        setControl(f.LblDate, startcode + 3, NatureControle.INTITULE)
        setControl(f.TxtDate, 0, NatureControle.TEXT_READ)
        setControl(f.lblQuantite, startcode + 4, NatureControle.INTITULE)
        setControl(f.txtQuantite, 0, NatureControle.TEXT_READ)
        setControl(f.lbltotal, startcode + 18, NatureControle.INTITULE)
        setControl(f.txttotal, 0, NatureControle.TEXT_READ)

        setControl(f.lblZone, startcode + 17, NatureControle.INTITULE)
        setControl(f.btnCreer, 0, NatureControle.BTN)

        setControl(f.GrpSaisie, startcode + 5, NatureControle.GRP)
        setControl(f.lblCodebarre, startcode + 6, NatureControle.INTITULE)
        setControl(f.TxtCab, 0, NatureControle.TEXT)
        setControl(f.lbldescription, startcode + 7, NatureControle.INTITULE)
        setControl(f.txtDescription, 0, NatureControle.TEXT_READ)
        setControl(f.lblCouleur, startcode + 8, NatureControle.INTITULE)
        setControl(f.TxtCouleur, 0, NatureControle.TEXT_READ)
        setControl(f.lblTaille, startcode + 9, NatureControle.INTITULE)
        setControl(f.txtTaille, 0, NatureControle.TEXT_READ)
        setControl(f.BtnManuel, 0, NatureControle.BTN)
        setControl(f.grpProduits, startcode + 10, NatureControle.GRP)
        setControl(f.GridListeProduit, 0, NatureControle.GRID)

        With f.GridListeProduit
            ' Offsets used for the headers: 11 reference, 7 description, 9 size, 8 colour, 12
            ' quantity, 6 barcode, 13 check box. The zone column (index 7) keeps its designer
            ' header.
            .Columns(1).HeaderText = lit_libelle(startcode + 11)
            .Columns(2).HeaderText = lit_libelle(startcode + 7)
            .Columns(3).HeaderText = lit_libelle(startcode + 9)
            .Columns(4).HeaderText = lit_libelle(startcode + 8)
            .Columns(5).HeaderText = lit_libelle(startcode + 12)
            .Columns(6).HeaderText = lit_libelle(startcode + 6)
            .Columns(0).HeaderText = lit_libelle(startcode + 13)
        End With

        'gridZone
        f.selectZone.Visible = False
        ' All zone and total controls start hidden; only the resume branch for INVENT shows them
        ' again.
        f.lblZone.Visible = False
        f.txttotal.Visible = False
        f.lbltotal.Visible = False

        f.selectZone.ReadOnly = True
        f.lblQuantite.Visible = False
        f.txtQuantite.Visible = False
        ' Creation mode: RET and RETDEF hide the id fields. INVENT shows them and an editable
        ' quantity box captioned 90017, pre-filled with the configured number of zones.
        If nb = 0 Then
            setControl(f.TxtIdRetour, 0, NatureControle.TEXT)
            If nature = typeretour.RET Or nature = typeretour.RETDEF Then
                f.LblIdRetour.Visible = False
                f.TxtIdRetour.Visible = False
            Else
                f.LblIdRetour.Visible = True
                f.TxtIdRetour.Visible = True
                f.txtQuantite.Visible = True
                f.lblQuantite.Visible = True
                f.lblQuantite.Text = lit_libelle(90017)
                f.txtQuantite.ReadOnly = False
                Dim daparam As New parametresTableAdapter
                f.txtQuantite.Text = daparam.getnbZone
            End If
            f.LblDate.Visible = False
            f.TxtDate.Visible = False
            f.grpProduits.Visible = False
            f.GrpSaisie.Visible = False
            f.btnCreer.Visible = True
            f.btnAnnuler.Visible = False
            f.btnValider.Visible = False
            f.TxtIdRetour.Focus()

        ElseIf nb = 1 Then
            ' Resume mode: the zone selector starts at zone 1, and the header's id (with spaces
            ' trimmed) and creation date fill the header fields.
            f.selectZone.Value = 1
            If nature = typeretour.INVENT Then
                f.selectZone.Visible = True
                f.lblZone.Visible = True
                f.txttotal.Visible = True
                f.lbltotal.Visible = True
            End If
            setControl(f.TxtIdRetour, 0, NatureControle.TEXT_READ)
            f.LblIdRetour.Visible = True
            f.TxtIdRetour.Visible = True
            f.TxtIdRetour.Text = dthead_table.Rows(0)("id").ToString.Trim(" ")
            f.LblDate.Visible = True
            f.TxtDate.Visible = True
            f.TxtDate.Text = dthead_table.Rows(0)("date_creation")
            ' The totals start at 0 as text and each line adds its quantity with +=, which VB
            ' computes as a number. Quantities 3 and 2 turn 0 into 3 and then 5. gridZoneDisplay
            ' then replaces txtQuantite with the zone-1 total, while txttotal keeps the total for
            ' all zones.
            f.txtQuantite.Text = 0
            f.txttotal.Text = 0
            f.lblQuantite.Visible = True
            f.txtQuantite.Visible = True
            f.btnCreer.Visible = False
            f.btnAnnuler.Visible = True
            f.btnValider.Visible = True
            f.grpProduits.Visible = True
            f.GrpSaisie.Visible = True
            f.TxtCab.Focus()
            If nature = typeretour.INVENT Then
                ' For a count, the zone selector is bounded from 1 to the configured number of
                ' zones.
                dthead_table = dahead.GetDataRetour(0, typeretour.INVENT, f.TxtIdRetour.Text)
                dthead_row = dthead_table.Rows(0)
                Dim daparam As New parametresTableAdapter
                f.selectZone.Maximum = daparam.getnbZone()
                f.selectZone.Minimum = 1
            End If

            ' The saved lines of this document are put back into the grid unchecked, each keeping
            ' its stored zone.
            dataligne = daligne.GetDataById(f.TxtIdRetour.Text)
            'ajout des lignes dans la grille
            For Each rowAligne In dataligne.Rows
                dbrow(0) = False
                dbrow(1) = rowAligne.reference
                dbrow(2) = rowAligne.description
                dbrow(3) = rowAligne.taille
                dbrow(4) = rowAligne.couleur
                dbrow(5) = rowAligne.quantite
                dbrow(6) = rowAligne.cab
                dbrow(7) = rowAligne.zone
                f.GridListeProduit.Rows.Add(dbrow)
                f.txttotal.Text += rowAligne.quantite
                f.txtQuantite.Text += rowAligne.quantite
            Next
            gridZoneDisplay(f)
        Else
            Return False

        End If
        Return True
    End Function

    ''' <summary>
    ''' Shows only the grid rows whose zone (cell 7) equals the selected zone and puts their
    ''' quantity total in txtQuantite. Zones 1, 1, 2 with quantities 2, 3, 4 and zone 1 selected
    ''' show the first two rows and give 5. Hidden rows stay in the grid and are still saved.
    ''' </summary>
    Public Function gridZoneDisplay(ByVal f As retourProduits) As Boolean
        Dim total As Integer = 0
        Dim i As Integer
        For i = 0 To f.GridListeProduit.Rows.Count - 1
            If f.GridListeProduit.Rows(i).Cells(7).Value = f.selectZone.Value Then
                f.GridListeProduit.Rows(i).Visible = True
                total += f.GridListeProduit.Rows(i).Cells(5).Value
            Else
                f.GridListeProduit.Rows(i).Visible = False
            End If

        Next
        f.txtQuantite.Text = total
        Return True
    End Function

    ''' <summary>
    ''' Creates the header of a new document under the name nom when that id does not exist yet,
    ''' storing its nature and the current nb_zone parameter. An existing id shows the nature's
    ''' message (start code + 14) and returns False. An insert failure is journaled as non-fatal and
    ''' also returns False.
    ''' </summary>
    Public Function creeRetourProduits(ByVal nom As String, ByVal nature As typeretour) As Boolean
        Dim dahead As New pointageDataSetTableAdapters.retour_enteteTableAdapter
        Dim dthead_table As New pointageDataSet.retour_enteteDataTable
        Dim startcode As Integer
        If nature = typeretour.INVENT Then
            startcode = 90000
        ElseIf nature = typeretour.RET Then
            startcode = 100000
        Else
            startcode = 110000
        End If

        dthead_table = dahead.GetByID(nom)

        'si existe ?
        If dthead_table.Rows.Count = 0 Then
            'stockage en base retour membre
            Try
                ' nb_zone is read through Lit_Parametres, so it reflects the last initParametres
                ' reload, which setZONE triggers.
                dahead.InsertRetour(nom, nature, Lit_Parametres("nb_zone"))
            Catch ex As Exception
                ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJBDD, ftpAction.MAJBDD, "", "", nature & "creation retour", ex, False, NiveauLOG.UN)
                Return False
            End Try
            Return True
        Else
            affirmation(lit_libelle(startcode + 14))
            Return False
        End If
    End Function
    ''' <summary>
    ''' Looks up a scanned barcode. Exactly one product match fills the description, colour and size
    ''' and adds a grid row with quantity 1 in the current zone, raising both totals by 1. No match,
    ''' or more than one, shows label 90999 and empties colour and size. Scanning the same barcode
    ''' twice adds two separate rows.
    ''' </summary>
    Public Function remplirChampProduit(ByVal f As retourProduits, ByVal codeBar As String) As Boolean
        Dim ret As Boolean
        Dim drCAB As pointageDataSet.produitscompletsRow = Nothing
        Dim daCAB As New pointageDataSetTableAdapters.produitscompletsTableAdapter
        Dim dtCAB As pointageDataSet.produitscompletsDataTable
        Dim dbrow() As String = {"sup", "ref", "des", "taille", "couleur", "qte", "CAB", "zone"}

        dtCAB = daCAB.GetDataCAB(codeBar)
        If dtCAB.Rows.Count = 1 Then drCAB = dtCAB.Rows(0)
        If drCAB Is Nothing Then
            setControl(f.txtDescription, 90999, NatureControle.TEXT_READ)
            ' id -1 with the default empty img writes an empty text, which is how the colour and
            ' size boxes are cleared.
            setControl(f.TxtCouleur, -1, NatureControle.TEXT_READ)
            setControl(f.txtTaille, -1, NatureControle.TEXT_READ)
        Else
            setControl(f.txtDescription, -1, NatureControle.TEXT_READ, drCAB.description)
            setControl(f.TxtCouleur, -1, NatureControle.TEXT_READ, drCAB.couleur)
            setControl(f.txtTaille, -1, NatureControle.TEXT_READ, drCAB.taille)

            dbrow(0) = False
            dbrow(1) = drCAB.reference
            dbrow(2) = drCAB.description
            dbrow(3) = drCAB.taille
            dbrow(4) = drCAB.couleur
            dbrow(5) = "1"
            dbrow(6) = drCAB.cab
            dbrow(7) = f.selectZone.Value
            f.GridListeProduit.Rows.Add(dbrow)
            ' += on the text boxes adds numerically, so 4 becomes 5.
            f.txttotal.Text += 1
            f.txtQuantite.Text += 1

        End If

        Return ret

    End Function
    ''' <summary>
    ''' Saves the grid by replacing every line of the document: it deletes all of them, then inserts
    ''' each grid row numbered from 1 in grid order, including rows hidden by the zone filter. A
    ''' failure is fatal, so a save that stops part-way ends the application with only part of the
    ''' lines written.
    ''' </summary>
    Public Function Sauvegarder(ByVal f As retourProduits, ByVal nature As typeretour) As Boolean
        Dim daligne As New pointageDataSetTableAdapters.retour_inventaire_ligneTableAdapter
        Dim dbrow As DataGridViewRow
        Dim row As Integer
        Try
            daligne.DeleteID(f.TxtIdRetour.Text)
        Catch ex As Exception
            ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJBDD, ftpAction.MAJBDD, "", "", nature & "suppresion avant sauvegarde", ex, True, NiveauLOG.UN)
            Return False
        End Try

        For row = 0 To f.GridListeProduit.Rows.Count - 1
            ' Cell 6 holds the barcode, cell 5 the quantity and cell 7 the zone.
            dbrow = f.GridListeProduit.Rows(row)
            'stockage en ligne retour membre
            Try
                ' The grid holds the quantity and zone as text; CInt gives the Integer? parameters a number.
                daligne.InsertLine(f.TxtIdRetour.Text, row + 1, dbrow.Cells(6).Value, CInt(dbrow.Cells(5).Value), CInt(dbrow.Cells(7).Value))
            Catch ex As Exception
                ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJBDD, ftpAction.MAJBDD, "", "", nature.ToString + " sauvegarde", ex, True, NiveauLOG.UN)
                Return False
            End Try

        Next
        Return True
    End Function
    Public Function annulerRetour(ByVal f As retourProduits, ByVal nom As String, ByVal nature As typeretour) As Boolean
        Dim daligne_delete As New pointageDataSetTableAdapters.retour_inventaire_ligneTableAdapter
        Dim dahead_delete As New pointageDataSetTableAdapters.retour_enteteTableAdapter
        Try
            ' The lines are deleted before the header they belong to.
            daligne_delete.DeleteID(f.TxtIdRetour.Text)
            dahead_delete.DeleteID(f.TxtIdRetour.Text, nature)
        Catch ex As Exception
            ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJBDD, ftpAction.MAJBDD, "", "", nature & "suppresion avant sauvegarde", ex, True, NiveauLOG.UN)
            Return False
        End Try
        Return True

    End Function
    ''' <summary>
    ''' Removes the checked grid rows (cell 0 True), after a confirmation when the confirmation
    ''' parameter is true, and subtracts each row's quantity from both totals. With rows 2 and 5
    ''' checked it makes two passes that each remove one row, then a last pass that finds nothing.
    ''' </summary>
    Public Function SuprimerLignes(ByVal f As retourProduits) As Boolean
        Dim boucler As Boolean = True
        Dim suppress As Boolean = False
        If Lit_Parametres("INVENTAIRE_DEL_LINE_CONFIRMATION") Then
            suppress = IIf(question("Voulez vous vraiment supprimer ces elements?") = MsgBoxResult.Yes, True, False)
        Else
            suppress = True
        End If
        If suppress Then
            While boucler
                boucler = False
                ' Removing a row during the For Each shifts the rows after it (and Mono refuses to
                ' go on), so the scan restarts after each removal until a full pass removes nothing.
                For Each Line As DataGridViewRow In f.GridListeProduit.Rows
                    If Line.Cells(0).Value = True Then
                        ' -= on the text boxes subtracts numerically, so 5 minus a quantity of 2
                        ' gives 3.
                        f.txtQuantite.Text -= Line.Cells(5).Value
                        f.txttotal.Text -= Line.Cells(5).Value
                        f.GridListeProduit.Rows.Remove(Line)
                        boucler = True
                        Exit For
                    End If
                Next
            End While
        End If

        Return True
    End Function
    Public Function setZONE(ByVal nbZone As Integer) As Integer
        Dim daparam As New pointageDataSetTableAdapters.parametresTableAdapter
        ' Stores the new zone count through the adapter's own update query.
        daparam.UpdateZone(nbZone)
        ' Reloaded like setvaleur does, so creeRetourProduits reads the new count.
        initParametres()
    End Function
    ''' <summary>
    ''' Refills the print table from the grid. zone -1 takes every row; any other value takes only
    ''' that zone's rows. Line numbers come from grid positions, so with zone 2 in rows 0 and 2 the
    ''' printed numbers are 1 and 3. The table is emptied first, so it only ever holds one document.
    ''' </summary>
    Public Function print(ByVal id As String, ByVal f As retourProduits, Optional ByVal zone As Integer = -1) As Boolean
        Dim da As New pointageDataSetTableAdapters.printTableAdapter
        Dim dbrow As DataGridViewRow
        Dim row As Integer

        Try
            da.DeleteAll()
        Catch ex As Exception
            ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJBDD, ftpAction.MAJBDD, "", "", "RAZ de la table print", ex, True, NiveauLOG.UN)
            Return False
        End Try

        For row = 0 To f.GridListeProduit.Rows.Count - 1
            dbrow = f.GridListeProduit.Rows(row)
            If zone = -1 Or zone = dbrow.Cells(7).Value Then


                Try
                    ' The first argument 0 is followed by the id, the line number, the barcode,
                    ' the quantity and the zone, in the same order as in Sauvegarder.
                    da.Insert(0, id, row + 1, dbrow.Cells(6).Value, CInt(dbrow.Cells(5).Value), CInt(dbrow.Cells(7).Value))
                Catch ex As Exception
                    ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJBDD, ftpAction.MAJBDD, "", "", "sauvegarde Print", ex, True, NiveauLOG.UN)
                    Return False
                End Try

            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Marks the document as validated through the header adapter. A failure is shown as a plain
    ''' box with the raw message and returns False, and is not written to the journal.
    ''' </summary>
    Public Function valide(ByVal f As retourProduits) As Boolean
        Dim dahead As New pointageDataSetTableAdapters.retour_enteteTableAdapter

        Try
            dahead.Valide(f.TxtIdRetour.Text)
        Catch ex As Exception
            MsgBox("err : " + ex.Message)
            Return False
        End Try

        Return True
    End Function
    ''' <summary>
    ''' Sends a finished document. The header returned by GetEnvoyer must be unique. When its envoye
    ''' flag is 1, inventaireFile builds and uploads the data file. On success the report is
    ''' exported to PDF and attached to a mail; on failure the mail body carries the error text. Any
    ''' number of headers other than 1 is fatal.
    ''' </summary>
    Public Function traitement(ByVal etat As CrystalReport1, ByVal id As String, ByVal nature As typeretour) As Boolean
        Dim dahead As New pointageDataSetTableAdapters.retour_enteteTableAdapter
        Dim dtHeader As pointageDataSet.retour_enteteDataTable
        Dim drHeader As pointageDataSet.retour_enteteRow
        Dim pj As String = Nothing
        Dim fileinventaire As String = Nothing
        Dim retmes As String = Nothing
        dtHeader = dahead.GetEnvoyer(id)
        If dtHeader.Rows.Count = 1 Then
            drHeader = dtHeader.Rows(0)
            ' A header whose flag is not 1 sends nothing but still returns True.
            If drHeader.envoye = 1 Then
                If inventaireFile(id, nature, fileinventaire) Then
                    retmes = "[XYZ] Envoi du fichier " + id.Trim(" ") + " réusi"
                    ' The PDF goes to ftpRetourLocal as <id>.pdf, and pj holds that path for the
                    ' single attachment. On failure pj stays Nothing, and sendmail skips empty
                    ' attachments.
                    etat.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.PortableDocFormat, getvaleur("ftpRetourLocal") + "\" + id.Trim(" ") + ".pdf")
                    pj = getvaleur("ftpRetourLocal") + "\" + id.Trim(" ") + ".pdf"
                Else
                    retmes = "[XYZ] Envoi du fichier " + id.Trim(" ") + " en erreur"
                    ' fileinventaire holds the error message set by inventaireFile; the support
                    ' line is added to it to form the mail body.
                    fileinventaire = fileinventaire + vbNewLine + "appellez Assistance Exemple"
                End If
                'envoimail
                sendmail(retmes, Lit_Parametres("mailfrom"), Lit_Parametres("MAIL_TO"), Lit_Parametres("MAIL_CC"), fileinventaire, pj)
            End If
            Return True
        Else
            ErrBB(CodeMessage.majBDDNOK, ApplicationAction.MAJBDD, ftpAction.MAJBDD, "", "", "Plusieurs fois le meme id dans entete retour", Nothing, True, NiveauLOG.UN)
            Return False
        End If


    End Function
    Public Function inventaireFile(ByVal id As String, ByVal nature As typeretour, ByRef retmes As String) As Boolean
        Dim TypeLIGNE As String = Nothing
        Dim inventairefichierfileFullPath As String
        Dim shortfilename As String
        Dim daEntete As New pointageDataSetTableAdapters.retour_enteteTableAdapter
        Dim dtEntete As pointageDataSet.retour_enteteDataTable
        Dim drEntete As pointageDataSet.retour_enteteRow
        Dim daligne As New pointageDataSetTableAdapters.retour_inventaire_ligneTableAdapter
        Dim dtAligne As pointageDataSet.retour_inventaire_ligneDataTable
        Dim strAligne As String
        Dim drAligne As pointageDataSet.retour_inventaire_ligneRow
        Dim numeroligne As Integer = 0
        Dim strEntete As String
        'calcul du nom  fichier


        If nature = typeretour.INVENT Then
            shortfilename = id.Trim(" ") + getvaleur("extensionfichierINV")
            TypeLIGNE = "I"

        ElseIf nature = typeretour.RET Then
            shortfilename = id.Trim(" ") + getvaleur("extensionfichierRET")
            TypeLIGNE = "R"
        Else
            shortfilename = id.Trim(" ") + getvaleur("extensionfichierRETDEF")
            TypeLIGNE = "D"
        End If

        ' The local file name is the trimmed id plus the nature's extension, in the ftpRetourLocal
        ' folder.
        inventairefichierfileFullPath = getvaleur("ftpRetourLocal") + "\" + shortfilename
        Dim sw As IO.StreamWriter
        Try
            sw = New StreamWriter(inventairefichierfileFullPath)
            sw.AutoFlush = True
        Catch ex As Exception
            ErrBB(CodeMessage.FichierCreationNOK, ApplicationAction.MAJEXPORT, ftpAction.OPENFILE, inventairefichierfileFullPath, "", "", ex, False, NiveauLOG.ZERO)
            retmes = ex.Message
            Return False
        End Try

        'import entete
        dtEntete = daEntete.GetDataRetour(1, nature, id)
        ' The header is read with flag 1. If no single header is found, the file only holds a "no
        ' data" text line and is still uploaded.
        If dtEntete.Rows.Count = 1 Then
            numeroligne = 0
            drEntete = dtEntete.Rows(0)

            strEntete = "E" + TypeLIGNE + vbTab + decode(drEntete.id.Trim(" "))(0) + "_" + decode(drEntete.id.Trim(" "))(3) + vbTab + Split(drEntete.date_creation, " ")(0) + vbTab + decode(id)(1)
            'on boucle sur les ligne
            Try
                sw.WriteLine(strEntete)

                dtAligne = daligne.GetForFile(id)
                For Each drAligne In dtAligne
                    'On ecrit la ligne
                    numeroligne = numeroligne + 1
                    ' Line numbers start at 1 and follow GetForFile order. For id A_B_C_004 the
                    ' first line is LI, A_004, 1, the barcode and the quantity, separated by tabs.
                    strAligne = "L" + TypeLIGNE + vbTab + decode(drEntete.id.Trim(" "))(0) + "_" + decode(drEntete.id.Trim(" "))(3) + vbTab & numeroligne & vbTab + drAligne.codebarre + vbTab & drAligne.quantite
                    sw.WriteLine(strAligne)
                Next
            Catch ex As Exception
                retmes = ex.Message
                ErrBB(CodeMessage.fichierEcritureNOK, ApplicationAction.MAJEXPORT, ftpAction.WRITEFILE, shortfilename, "", "", ex, True, NiveauLOG.ZERO)
                Return False
            End Try
        Else
            Try
                sw.WriteLine("Aucune donnée trouvée")
            Catch ex As Exception
                retmes = ex.Message
                Return False
            End Try
        End If
        'fermer le ifchier
        sw.Close()
        'le FTP
        saisie.information.Text = "envoi vers le ftp du fichier" + shortfilename
        Try
            ' The remote path is the ftpupload value followed directly by the file name, so that
            ' value must end with the remote separator.
            ' sendFileFtp reports a failure by its result; it reaches the Catch that keeps the
            ' "_SEND" copy.
            If Not sendFileFtp(Lit_Parametres("ftpupload") + shortfilename, inventairefichierfileFullPath, retmes) Then Throw New IOException(retmes)
        Catch
            ' On an upload failure a copy named <id>_SEND<extension> is kept in ftpRetourLocal for
            ' sendallFileFTP to send later. File.Copy does not overwrite, so an existing copy from
            ' an earlier failure makes it throw.
            Dim shortfilenamesend As String
            If nature = typeretour.INVENT Then
                shortfilenamesend = id.Trim(" ") + "_SEND" + getvaleur("extensionfichierINV")
            ElseIf nature = typeretour.RET Then
                shortfilenamesend = id.Trim(" ") + "_SEND" + getvaleur("extensionfichierRET")
            Else
                shortfilenamesend = id.Trim(" ") + "_SEND" + getvaleur("extensionfichierRETDEF")
            End If
            File.Copy(inventairefichierfileFullPath, getvaleur("ftpRetourLocal") + "\" + shortfilenamesend)
        End Try
        'On affiche un msg
        saisie.information.Text = "envoi vers le ftp du fichier" + shortfilename + "réussi"
        Return True

    End Function
    ''' <summary>
    ''' Retries the failed uploads. It scans ftpRetourLocal for names containing _SEND. whose
    ''' extension is one of the three return extensions, and uploads each one under the same name
    ''' into the ftpupload folder. It returns False if any of them failed; those files stay in place
    ''' for the next call.
    ''' </summary>
    Public Function sendallFileFTP() As Boolean
        Dim ret As Boolean = True
        Dim localFiles() As String = System.IO.Directory.GetFileSystemEntries(getvaleur("ftpRetourLocal"))
        Dim i As Integer
        Dim retmes As String = Nothing
        Dim localfile As String = Nothing
        Dim fTARGET As String = Nothing
        For i = 0 To localFiles.GetUpperBound(0)
            ' The dot after _SEND matches only the copies made by inventaireFile, for example
            ' A_B_C_004_SEND.<ext>, and not the original files.
            If localFiles(i).Contains("_SEND.") Then
                If GetExtension(localFiles(i)) = getvaleur("extensionfichierINV") Or GetExtension(localFiles(i)) = getvaleur("extensionfichierRET") Or GetExtension(localFiles(i)) = getvaleur("extensionfichierRETDEF") Then
                    localfile = localFiles(i)
                    fTARGET = (Lit_Parametres("ftpupload") + "\" + System.IO.Path.GetFileName(localFiles(i))).Replace("\", unix)
                    If sendFileFtp(fTARGET, localfile, retmes) Then
                        ' A successful sendFileFtp has already moved the file to <name>.SAVE;
                        ' deleting that file removes the retry copy entirely.
                        System.IO.File.Delete(localFiles(i) + ".SAVE")
                    Else
                        ret = False
                    End If
                End If
            End If
        Next
        Return ret

    End Function

    ''' <summary>
    ''' True when every character is a letter, a digit, a space or a hyphen, and also for an empty
    ''' string. AB-12 x passes; AB_12 fails because of the underscore.
    ''' </summary>
    Public Function filtre(ByVal chaine As String) As Boolean
        Dim ret As Boolean = True
        For Each ch As Char In chaine
            If Not Char.IsLetter(ch) Then
                If Not Char.IsNumber(ch) Then
                    If ch <> " " Then
                        If ch <> "-" Then ret = False
                    End If
                End If
            End If
        Next
        Return ret
    End Function
    ''' <summary>
    ''' FileInfo.Extension includes the leading dot, for example .txt, so the extension parameters
    ''' compared with it must include the dot as well.
    ''' </summary>
    Private Function GetExtension(ByVal path As String) As String
        Return (New System.IO.FileInfo(path)).Extension
    End Function
    ''' <summary>
    ''' Builds prefix_store_YYYYMMDD_suffix. i2s pads the month and day to two digits, so month 3
    ''' and day 7 give 0307.
    ''' </summary>
    Public Function code(ByVal prefix As String, ByVal suffix As String) As String
        Return prefix + "_" + Lit_Parametres("magasin") + "_" & Now.Year & i2s(Now.Month, 2) + i2s(Now.Day, 2) + "_" + suffix
    End Function
    ''' <summary>
    ''' Splits an id on underscores. For an id built by code, index 0 is the prefix, 1 the store, 2
    ''' the date and 3 the suffix. A store code that contains an underscore would shift these
    ''' indexes.
    ''' </summary>
    Public Function decode(ByVal id As String) As String()
        Return (Split(id, "_"))
    End Function
    ''' <summary>
    ''' Computes the next three-digit suffix for today's documents of a nature and store. It looks
    ''' up the highest id matching nature_store_date_ with SQL LIKE, takes its suffix and adds 1.
    ''' For a last id ending in 007 the result is 008; when no id exists yet it is 001.
    ''' </summary>
    Public Function numeroRetour(ByVal nature As typeretour)
        Dim dah As New retour_enteteTableAdapter
        Dim whereprefix As String
        Dim lastid As String
        'recherche du dernier idretour par nature et par magasin
        whereprefix = nature.ToString + "_" + Lit_Parametres("magasin") + "_" & Now.Year & i2s(Now.Month, 2) + i2s(Now.Day, 2) + "_%"
        lastid = dah.QueryMaxIdRetour(whereprefix)
        ' For a String, = Nothing is also true for an empty string, so an empty result starts
        ' again at 001.
        If lastid = Nothing Then
            Return "001"
        Else
            ' decode gives the suffix as text, for example 009. Adding 1 converts it to the number
            ' 10, and i2s pads it back to 010.
            Return i2s(decode(lastid)(3) + 1, 3)

        End If
    End Function
    ''' <summary>
    ''' Pads a number with leading zeros up to length l, and never cuts it: i2s(7,3) gives 007,
    ''' while i2s(1234,3) gives 1234 because the loop does not run.
    ''' </summary>
    Public Function i2s(ByVal i As Integer, ByVal l As Integer) As String
        Dim ret As String
        Dim j As Integer
        ret = ""
        For j = 1 To (l - i.ToString.Length)
            ret = ret + "0"
        Next
        Return ret + i.ToString
    End Function
    ''' <summary>
    ''' Uploads one file on a new connection: connect, log in, PutFile, then move the local file to
    ''' &lt;name&gt;.SAVE, overwriting any earlier one. Each failure sets retmes, is journaled as
    ''' non-fatal (except the move) and returns False. If only the move fails, the file is already
    ''' on the server but the function still returns False.
    ''' </summary>
    Public Function sendFileFtp(ByVal outFtpFullPath As String, ByVal outlocalfileFullPath As String, ByRef retmes As String) As Boolean
        Dim ftpClient As New Rebex.Net.Ftp

        'connection
        Try
            ftpClient.Connect(ftpHost)
        Catch ex As Exception
            retmes = ex.Message
            ErrBB(CodeMessage.connectionNOK, ApplicationAction.MAJEXPORT, ftpAction.LOGIN, "", "", "connection", ex, False, NiveauLOG.ZERO)
            Return False
        End Try
        Application.DoEvents()
        'identification
        Try
            ftpClient.Login(ftpUser, ftpPwd)
        Catch ex As Exception
            retmes = ex.Message
            ErrBB(CodeMessage.connectionNOK, ApplicationAction.MAJEXPORT, ftpAction.LOGIN, "", "", "identification", ex, False, NiveauLOG.ZERO)
            ftpClient.Disconnect()
            Return False
        End Try

        'transfert
        Try
            ' PutFile takes the local path first, then the remote path.
            ftpClient.PutFile(outlocalfileFullPath, outFtpFullPath)
            ErrBB(CodeMessage.uploadOK, ApplicationAction.MAJEXPORT, ftpAction.PUTFILE, outlocalfileFullPath, outFtpFullPath, "", Nothing, False, NiveauLOG.UN)
        Catch ex As Exception
            retmes = ex.Message
            ErrBB(CodeMessage.uploadNOK, ApplicationAction.MAJEXPORT, ftpAction.PUTFILE, outlocalfileFullPath, outFtpFullPath, "", ex, False, NiveauLOG.ZERO)
            ftpClient.Disconnect()
            Return False
        End Try
        Try
            ' Moving to .SAVE keeps a local copy while taking the file out of its original name,
            ' which inventaireFile and sendallFileFTP rely on.
            My.Computer.FileSystem.MoveFile(outlocalfileFullPath, outlocalfileFullPath + ".SAVE", True)
        Catch ex As Exception
            retmes = ex.Message
            ftpClient.Disconnect()
            Return False
        End Try
        ftpClient.Disconnect()
        Return True
    End Function

    ''' <summary>
    ''' Sends a mail through the SMTP server and login stored in parametres. Address lists may use
    ''' semicolons. Empty or Nothing entries in the attachment list are skipped. A send failure is
    ''' only written to the console, so the caller gets no sign of it.
    ''' </summary>
    Public Sub sendmail(ByVal subject As String, ByVal from As String, ByVal vers As String, ByVal cc As String, _
    ByVal body As String, ByVal ParamArray files_to_be_sent As String())
        Dim MyMessage As System.Net.Mail.MailMessage
        Dim client As System.Net.Mail.SmtpClient = New SmtpClient()
        Dim smtp As String
        Dim attachment As System.Net.Mail.Attachment
        Dim login As String = Nothing
        Dim passwd As String = Nothing

        smtp = Lit_Parametres("SMTP")

        ' MailMessage reads several addresses in one string only when they are separated by
        ' commas, so a;b becomes a,b.
        from = from.Replace(";", ",")
        vers = vers.Replace(";", ",")
        cc = cc.Replace(";", ",")
        MyMessage = New System.Net.Mail.MailMessage(from, vers)
        MyMessage.Subject = subject
        ' An empty body rather than none: Mono's SmtpClient cannot send attachments without one.
        MyMessage.Body = If(body, "")
        MyMessage.CC.Add(cc)
        'Traitement du tableau contenant les fichiers attachés

        For I As Integer = 0 To UBound(files_to_be_sent)
            ' In VB, <> Nothing on a String is also false for an empty string, so empty entries
            ' are skipped as well.
            If files_to_be_sent(I) <> Nothing Then
                attachment = New System.Net.Mail.Attachment(files_to_be_sent(I))
                MyMessage.Attachments.Add(attachment)
            End If
        Next
        'traitement de l'envoi
        client.Host = smtp
        ' The SMTP login and password come from parametres, like the server name.
        login = Lit_Parametres("SMTP_USR")
        passwd = Lit_Parametres("SMTP_PWD")
        client.Credentials = New System.Net.NetworkCredential(login, passwd)
        Try
            client.Send(MyMessage)
        Catch e As Exception
            Console.WriteLine(e.Message())
        End Try
        ' Disposing the message releases the attachments, which keep their files open.
        MyMessage.Dispose()
    End Sub

End Module
