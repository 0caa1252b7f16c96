''' <summary>
''' Shows journal rows from a chosen start date and level, and can mail them as a text file. Loading
''' the form and changing either combo box both refill the journal table with the same adapter call.
''' That call takes its start date from ConvertPeriodeToDate. The mail button writes the grid's rows
''' to a timestamped file, attaches it and sends it using settings read through
''' utilitaires.getvaleur.
''' </summary>
Public Class erreur

    Private Sub JournalBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.JournalBindingSource.EndEdit()
        Me.JournalTableAdapter.Update(Me.PointageDataSet.journal)

    End Sub

    Private Sub erreur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.cmbLevel.SelectedItem = "0"
        Me.cmbperiode.SelectedItem = "journée en cours"
        Application.DoEvents()
        Me.JournalTableAdapter.Fill(Me.PointageDataSet.journal, ConvertPeriodeToDate, Me.cmbLevel.SelectedIndex)
        utilitaires.initLibelleErreur(Me)
    End Sub

    Private Sub btnQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuitter.Click
        Me.Close()
    End Sub

    Private Sub journalErreur_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles journalErreur.CellContentClick

    End Sub

    Private Sub btnMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMail.Click
        Dim mail As Net.Mail.MailMessage
        Dim SmtpMail As New Net.Mail.SmtpClient
        Dim SMTPServeur As String
        Dim MailFrom As String
        Dim MailTo As String
        Dim MailCC As String
        Dim fichierMessage() As String = Nothing
        Dim sortie As System.IO.StreamWriter
        Dim prefixFichierErreur As String
        Dim extensionFichierErreur As String
        Dim pieceJointe As Net.Mail.Attachment
        'recuperation des informations 
        SMTPServeur = utilitaires.getvaleur("SMTP")
        MailFrom = utilitaires.getvaleur("mailfrom")
        MailTo = utilitaires.getvaleur("MailToErreur")
        MailCC = utilitaires.getvaleur("mailccErreur")
        prefixFichierErreur = utilitaires.getvaleur("prefixFichierErreur")
        extensionFichierErreur = utilitaires.getvaleur("extensionFichierErreur")
        ' preparation du fichier 
        Dim nomficErreur As String = prefixFichierErreur & Format(Now, "yyyyMMdd_HHmmss") & extensionFichierErreur
        ' False overwrites any existing file of that name rather than appending to it.
        sortie = My.Computer.FileSystem.OpenTextFileWriter(nomficErreur, False)
        ''recuperation des erreurs < a une semaine 
        For i = 0 To journalErreur.RowCount() - 1
            ' Relies on the rows being sorted newest first, because the first row more than seven
            ' days old ends the whole loop. DateDiff counts day boundaries crossed, so a row from
            ' 8 days ago gives 8 and stops the loop, while one from exactly 7 days ago is kept.
            If DateDiff(DateInterval.Day, CDate(journalErreur.Rows(i).Cells(0).Value), Now, FirstDayOfWeek.Sunday) > 7 Then
                Exit For
            End If
            For j = 0 To (journalErreur.ColumnCount() - 1)
                ' Grows the array so that it ends with one slot per column.
                ReDim Preserve fichierMessage(j)
                fichierMessage(j) = (journalErreur.Rows(i)).Cells(j).Value
            Next
            ' Join without a delimiter separates the cell values with single spaces.
            sortie.WriteLine(Join(fichierMessage))
        Next
        sortie.Close()
        pieceJointe = New Net.Mail.Attachment(nomficErreur)
        ' construction du mail    
        ' An empty body rather than none: Mono's SmtpClient cannot send attachments without one.
        mail = New Net.Mail.MailMessage(MailFrom, MailTo) With {.Body = ""}
        mail.Attachments.Add(pieceJointe)
        ' A CC is only added when the setting is not empty.
        If MailCC <> "" Then mail.CC.Add(MailCC)
        SmtpMail.Host = SMTPServeur
        Try
            SmtpMail.Send(mail)

        Catch ex As Exception
            ' A failed send only shows a message, and the written file stays on disk.
            MsgBox(ex.Message)
        End Try
        ' Disposing the message releases the attachment, which keeps the file open.
        mail.Dispose()
        SmtpMail.Dispose()
    End Sub

    Private Sub cmbLevel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLevel.SelectedIndexChanged, cmbperiode.SelectedIndexChanged
        ' Handles both combo boxes, so a change of level or of period refills the table.
        Me.JournalTableAdapter.Fill(Me.PointageDataSet.journal, ConvertPeriodeToDate, CInt(Me.cmbLevel.Text))

    End Sub

    Public Function ConvertPeriodeToDate() As Date
        Dim periode As String = "0"
        Dim dateretour As Date
        ' Midnight plus one second today is the start for the current-day period.
        dateretour = CDate(Now().Date & " 00:00:01")
        If Me.cmbperiode.Text <> "" Then
            Dim lechar As String = Me.cmbperiode.Text.Substring(0, 1)
            ' A first letter of "j" means zero weeks back, and any other first character is read
            ' as a number of weeks. For example, "2…" gives today at 00:00:01 minus 14 days.
            If lechar = "j" Then periode = "0" Else periode = lechar
        End If
        Return (dateretour.AddDays(7 * CInt(periode) * (-1)))
    End Function
End Class
