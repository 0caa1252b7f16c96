<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class erreur
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.journalErreur = New System.Windows.Forms.DataGridView()
        Me.DATEMESSAGE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.niveau = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fonction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libelle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.message = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ftpaction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.source = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.destination = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.arret = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.compteur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PointageDataSet = New WindowsApplication1.pointageDataSet()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.btnMail = New System.Windows.Forms.Button()
        Me.cmbLevel = New System.Windows.Forms.ComboBox()
        Me.cmbperiode = New System.Windows.Forms.ComboBox()
        Me.JournalTableAdapter = New WindowsApplication1.pointageDataSetTableAdapters.journalTableAdapter()
        CType(Me.journalErreur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'journalErreur
        '
        Me.journalErreur.AllowUserToAddRows = False
        Me.journalErreur.AllowUserToDeleteRows = False
        Me.journalErreur.AllowUserToResizeColumns = False
        Me.journalErreur.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.journalErreur.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.journalErreur.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.journalErreur.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.journalErreur.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.journalErreur.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DATEMESSAGE, Me.niveau, Me.fonction, Me.libelle, Me.message, Me.ftpaction, Me.libre, Me.source, Me.destination, Me.arret, Me.compteur})
        Me.journalErreur.DataSource = Me.JournalBindingSource
        Me.journalErreur.Location = New System.Drawing.Point(12, 12)
        Me.journalErreur.Name = "journalErreur"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.journalErreur.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.journalErreur.Size = New System.Drawing.Size(391, 220)
        Me.journalErreur.TabIndex = 1
        '
        'DATEMESSAGE
        '
        Me.DATEMESSAGE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DATEMESSAGE.DataPropertyName = "datemessage"
        Me.DATEMESSAGE.HeaderText = "Date"
        Me.DATEMESSAGE.Name = "DATEMESSAGE"
        Me.DATEMESSAGE.ReadOnly = True
        Me.DATEMESSAGE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DATEMESSAGE.Width = 54
        '
        'niveau
        '
        Me.niveau.DataPropertyName = "niveau"
        Me.niveau.HeaderText = "niveau"
        Me.niveau.Name = "niveau"
        Me.niveau.ReadOnly = True
        '
        'fonction
        '
        Me.fonction.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.fonction.DataPropertyName = "fonction"
        Me.fonction.HeaderText = "action"
        Me.fonction.Name = "fonction"
        Me.fonction.ReadOnly = True
        Me.fonction.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.fonction.Width = 61
        '
        'libelle
        '
        Me.libelle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.libelle.DataPropertyName = "libelle"
        Me.libelle.HeaderText = "Erreur"
        Me.libelle.Name = "libelle"
        Me.libelle.ReadOnly = True
        Me.libelle.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.libelle.Width = 62
        '
        'message
        '
        Me.message.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.message.DataPropertyName = "message"
        Me.message.HeaderText = "erreur système"
        Me.message.Name = "message"
        Me.message.ReadOnly = True
        Me.message.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.message.Width = 106
        '
        'ftpaction
        '
        Me.ftpaction.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ftpaction.DataPropertyName = "ftpaction"
        Me.ftpaction.HeaderText = "ftp"
        Me.ftpaction.Name = "ftpaction"
        Me.ftpaction.ReadOnly = True
        Me.ftpaction.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ftpaction.Width = 45
        '
        'libre
        '
        Me.libre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.libre.DataPropertyName = "libre"
        Me.libre.HeaderText = ""
        Me.libre.Name = "libre"
        Me.libre.ReadOnly = True
        Me.libre.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.libre.Visible = False
        '
        'source
        '
        Me.source.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.source.DataPropertyName = "fichierfrom"
        Me.source.HeaderText = "source"
        Me.source.Name = "source"
        Me.source.ReadOnly = True
        Me.source.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.source.Width = 66
        '
        'destination
        '
        Me.destination.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.destination.DataPropertyName = "fichierto"
        Me.destination.HeaderText = "destination"
        Me.destination.Name = "destination"
        Me.destination.ReadOnly = True
        Me.destination.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.destination.Width = 84
        '
        'arret
        '
        Me.arret.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.arret.DataPropertyName = "arret"
        Me.arret.HeaderText = "arret"
        Me.arret.Name = "arret"
        Me.arret.ReadOnly = True
        Me.arret.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.arret.Width = 36
        '
        'compteur
        '
        Me.compteur.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.compteur.DataPropertyName = "compteur"
        Me.compteur.HeaderText = "compteur"
        Me.compteur.Name = "compteur"
        Me.compteur.ReadOnly = True
        Me.compteur.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.compteur.Visible = False
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "journal"
        Me.JournalBindingSource.DataSource = Me.PointageDataSet
        '
        'PointageDataSet
        '
        Me.PointageDataSet.DataSetName = "pointageDataSet"
        Me.PointageDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnQuitter
        '
        Me.btnQuitter.BackColor = System.Drawing.Color.LightGray
        Me.btnQuitter.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuitter.ForeColor = System.Drawing.Color.Navy
        Me.btnQuitter.Location = New System.Drawing.Point(12, 251)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(75, 23)
        Me.btnQuitter.TabIndex = 2
        Me.btnQuitter.Text = "&Quitter"
        Me.btnQuitter.UseVisualStyleBackColor = False
        '
        'btnMail
        '
        Me.btnMail.BackColor = System.Drawing.Color.LightGray
        Me.btnMail.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMail.ForeColor = System.Drawing.Color.Navy
        Me.btnMail.Location = New System.Drawing.Point(328, 251)
        Me.btnMail.Name = "btnMail"
        Me.btnMail.Size = New System.Drawing.Size(75, 23)
        Me.btnMail.TabIndex = 3
        Me.btnMail.Text = "&Mail"
        Me.btnMail.UseVisualStyleBackColor = False
        '
        'cmbLevel
        '
        Me.cmbLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLevel.ForeColor = System.Drawing.Color.Navy
        Me.cmbLevel.FormattingEnabled = True
        Me.cmbLevel.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"})
        Me.cmbLevel.Location = New System.Drawing.Point(122, 251)
        Me.cmbLevel.Name = "cmbLevel"
        Me.cmbLevel.Size = New System.Drawing.Size(80, 22)
        Me.cmbLevel.TabIndex = 4
        '
        'cmbperiode
        '
        Me.cmbperiode.ForeColor = System.Drawing.Color.Navy
        Me.cmbperiode.FormattingEnabled = True
        Me.cmbperiode.Items.AddRange(New Object() {"journée en cours", "1 semaine", "2 semaines", "3 Semaines", "4 semaines"})
        Me.cmbperiode.Location = New System.Drawing.Point(226, 251)
        Me.cmbperiode.Name = "cmbperiode"
        Me.cmbperiode.Size = New System.Drawing.Size(80, 22)
        Me.cmbperiode.TabIndex = 5
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'erreur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(432, 295)
        Me.Controls.Add(Me.cmbperiode)
        Me.Controls.Add(Me.cmbLevel)
        Me.Controls.Add(Me.btnMail)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.journalErreur)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "erreur"
        Me.Text = "journal des erreurs"
        CType(Me.journalErreur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PointageDataSet As WindowsApplication1.pointageDataSet
    Friend WithEvents JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalTableAdapter As WindowsApplication1.pointageDataSetTableAdapters.journalTableAdapter
    Friend WithEvents journalErreur As System.Windows.Forms.DataGridView
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents btnMail As System.Windows.Forms.Button
    Friend WithEvents cmbLevel As System.Windows.Forms.ComboBox
    Friend WithEvents cmbperiode As System.Windows.Forms.ComboBox
    Friend WithEvents DATEMESSAGE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents niveau As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fonction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents libelle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents message As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ftpaction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents libre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents source As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents destination As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents arret As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents compteur As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
