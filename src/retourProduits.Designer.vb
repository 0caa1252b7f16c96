<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class retourProduits
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GrpEntete = New System.Windows.Forms.GroupBox()
        Me.GrpSaisie = New System.Windows.Forms.GroupBox()
        Me.grpProduits = New System.Windows.Forms.GroupBox()
        Me.LblIdRetour = New System.Windows.Forms.Label()
        Me.LblDate = New System.Windows.Forms.Label()
        Me.lblQuantite = New System.Windows.Forms.Label()
        Me.lbltotal = New System.Windows.Forms.Label()
        Me.lblZone = New System.Windows.Forms.Label()
        Me.lblCodebarre = New System.Windows.Forms.Label()
        Me.lbldescription = New System.Windows.Forms.Label()
        Me.lblCouleur = New System.Windows.Forms.Label()
        Me.lblTaille = New System.Windows.Forms.Label()
        Me.TxtIdRetour = New System.Windows.Forms.TextBox()
        Me.TxtDate = New System.Windows.Forms.TextBox()
        Me.txtQuantite = New System.Windows.Forms.TextBox()
        Me.txttotal = New System.Windows.Forms.TextBox()
        Me.TxtCab = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.TxtCouleur = New System.Windows.Forms.TextBox()
        Me.txtTaille = New System.Windows.Forms.TextBox()
        Me.selectZone = New System.Windows.Forms.NumericUpDown()
        Me.btnCreer = New System.Windows.Forms.Button()
        Me.BtnManuel = New System.Windows.Forms.Button()
        Me.btnSupLigne = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnValider = New System.Windows.Forms.Button()
        Me.btnAnnuler = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.GridListeProduit = New System.Windows.Forms.DataGridView()
        Me.colSupprimer = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colReference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTaille = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCouleur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colQuantite = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCodebarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colZone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrpEntete.SuspendLayout()
        Me.GrpSaisie.SuspendLayout()
        Me.grpProduits.SuspendLayout()
        CType(Me.selectZone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridListeProduit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GrpEntete
        '
        Me.GrpEntete.Controls.Add(Me.btnCreer)
        Me.GrpEntete.Controls.Add(Me.selectZone)
        Me.GrpEntete.Controls.Add(Me.txttotal)
        Me.GrpEntete.Controls.Add(Me.txtQuantite)
        Me.GrpEntete.Controls.Add(Me.TxtDate)
        Me.GrpEntete.Controls.Add(Me.TxtIdRetour)
        Me.GrpEntete.Controls.Add(Me.lblZone)
        Me.GrpEntete.Controls.Add(Me.lbltotal)
        Me.GrpEntete.Controls.Add(Me.lblQuantite)
        Me.GrpEntete.Controls.Add(Me.LblDate)
        Me.GrpEntete.Controls.Add(Me.LblIdRetour)
        Me.GrpEntete.Location = New System.Drawing.Point(12, 12)
        Me.GrpEntete.Name = "GrpEntete"
        Me.GrpEntete.Size = New System.Drawing.Size(776, 90)
        Me.GrpEntete.TabIndex = 0
        Me.GrpEntete.TabStop = False
        '
        'GrpSaisie
        '
        Me.GrpSaisie.Controls.Add(Me.BtnManuel)
        Me.GrpSaisie.Controls.Add(Me.txtTaille)
        Me.GrpSaisie.Controls.Add(Me.TxtCouleur)
        Me.GrpSaisie.Controls.Add(Me.txtDescription)
        Me.GrpSaisie.Controls.Add(Me.TxtCab)
        Me.GrpSaisie.Controls.Add(Me.lblTaille)
        Me.GrpSaisie.Controls.Add(Me.lblCouleur)
        Me.GrpSaisie.Controls.Add(Me.lbldescription)
        Me.GrpSaisie.Controls.Add(Me.lblCodebarre)
        Me.GrpSaisie.Location = New System.Drawing.Point(12, 108)
        Me.GrpSaisie.Name = "GrpSaisie"
        Me.GrpSaisie.Size = New System.Drawing.Size(776, 90)
        Me.GrpSaisie.TabIndex = 1
        Me.GrpSaisie.TabStop = False
        '
        'grpProduits
        '
        Me.grpProduits.Controls.Add(Me.GridListeProduit)
        Me.grpProduits.Controls.Add(Me.btnPrint)
        Me.grpProduits.Controls.Add(Me.btnSave)
        Me.grpProduits.Controls.Add(Me.btnSupLigne)
        Me.grpProduits.Location = New System.Drawing.Point(12, 204)
        Me.grpProduits.Name = "grpProduits"
        Me.grpProduits.Size = New System.Drawing.Size(776, 310)
        Me.grpProduits.TabIndex = 2
        Me.grpProduits.TabStop = False
        '
        'LblIdRetour
        '
        Me.LblIdRetour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblIdRetour.Location = New System.Drawing.Point(10, 23)
        Me.LblIdRetour.Name = "LblIdRetour"
        Me.LblIdRetour.Size = New System.Drawing.Size(110, 20)
        Me.LblIdRetour.TabIndex = 0
        '
        'LblDate
        '
        Me.LblDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDate.Location = New System.Drawing.Point(390, 23)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(60, 20)
        Me.LblDate.TabIndex = 1
        '
        'lblQuantite
        '
        Me.lblQuantite.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuantite.Location = New System.Drawing.Point(10, 56)
        Me.lblQuantite.Name = "lblQuantite"
        Me.lblQuantite.Size = New System.Drawing.Size(110, 20)
        Me.lblQuantite.TabIndex = 2
        '
        'lbltotal
        '
        Me.lbltotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltotal.Location = New System.Drawing.Point(215, 56)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(60, 20)
        Me.lbltotal.TabIndex = 3
        '
        'lblZone
        '
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZone.Location = New System.Drawing.Point(390, 56)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(60, 20)
        Me.lblZone.TabIndex = 4
        '
        'lblCodebarre
        '
        Me.lblCodebarre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodebarre.Location = New System.Drawing.Point(10, 23)
        Me.lblCodebarre.Name = "lblCodebarre"
        Me.lblCodebarre.Size = New System.Drawing.Size(110, 20)
        Me.lblCodebarre.TabIndex = 0
        '
        'lbldescription
        '
        Me.lbldescription.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldescription.Location = New System.Drawing.Point(340, 23)
        Me.lbldescription.Name = "lbldescription"
        Me.lbldescription.Size = New System.Drawing.Size(90, 20)
        Me.lbldescription.TabIndex = 1
        '
        'lblCouleur
        '
        Me.lblCouleur.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCouleur.Location = New System.Drawing.Point(10, 56)
        Me.lblCouleur.Name = "lblCouleur"
        Me.lblCouleur.Size = New System.Drawing.Size(110, 20)
        Me.lblCouleur.TabIndex = 2
        '
        'lblTaille
        '
        Me.lblTaille.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaille.Location = New System.Drawing.Point(340, 56)
        Me.lblTaille.Name = "lblTaille"
        Me.lblTaille.Size = New System.Drawing.Size(90, 20)
        Me.lblTaille.TabIndex = 3
        '
        'TxtIdRetour
        '
        Me.TxtIdRetour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtIdRetour.Location = New System.Drawing.Point(125, 20)
        Me.TxtIdRetour.Name = "TxtIdRetour"
        Me.TxtIdRetour.Size = New System.Drawing.Size(250, 22)
        Me.TxtIdRetour.TabIndex = 5
        '
        'TxtDate
        '
        Me.TxtDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.Location = New System.Drawing.Point(455, 20)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.ReadOnly = True
        Me.TxtDate.Size = New System.Drawing.Size(140, 22)
        Me.TxtDate.TabIndex = 6
        '
        'txtQuantite
        '
        Me.txtQuantite.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantite.Location = New System.Drawing.Point(125, 53)
        Me.txtQuantite.Name = "txtQuantite"
        Me.txtQuantite.ReadOnly = True
        Me.txtQuantite.Size = New System.Drawing.Size(80, 22)
        Me.txtQuantite.TabIndex = 7
        '
        'txttotal
        '
        Me.txttotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttotal.Location = New System.Drawing.Point(280, 53)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.ReadOnly = True
        Me.txttotal.Size = New System.Drawing.Size(80, 22)
        Me.txttotal.TabIndex = 8
        '
        'TxtCab
        '
        Me.TxtCab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCab.Location = New System.Drawing.Point(125, 20)
        Me.TxtCab.Name = "TxtCab"
        Me.TxtCab.Size = New System.Drawing.Size(200, 22)
        Me.TxtCab.TabIndex = 4
        '
        'txtDescription
        '
        Me.txtDescription.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(435, 20)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(180, 22)
        Me.txtDescription.TabIndex = 5
        '
        'TxtCouleur
        '
        Me.TxtCouleur.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCouleur.Location = New System.Drawing.Point(125, 53)
        Me.TxtCouleur.Name = "TxtCouleur"
        Me.TxtCouleur.ReadOnly = True
        Me.TxtCouleur.Size = New System.Drawing.Size(200, 22)
        Me.TxtCouleur.TabIndex = 6
        '
        'txtTaille
        '
        Me.txtTaille.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaille.Location = New System.Drawing.Point(435, 53)
        Me.txtTaille.Name = "txtTaille"
        Me.txtTaille.ReadOnly = True
        Me.txtTaille.Size = New System.Drawing.Size(180, 22)
        Me.txtTaille.TabIndex = 7
        '
        'selectZone
        '
        Me.selectZone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.selectZone.Location = New System.Drawing.Point(455, 53)
        Me.selectZone.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.selectZone.Name = "selectZone"
        Me.selectZone.Size = New System.Drawing.Size(60, 22)
        Me.selectZone.TabIndex = 9
        Me.selectZone.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnCreer
        '
        Me.btnCreer.BackColor = System.Drawing.Color.Gainsboro
        Me.btnCreer.FlatAppearance.BorderSize = 0
        Me.btnCreer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreer.ForeColor = System.Drawing.Color.Navy
        Me.btnCreer.Location = New System.Drawing.Point(620, 15)
        Me.btnCreer.Name = "btnCreer"
        Me.btnCreer.Size = New System.Drawing.Size(145, 65)
        Me.btnCreer.TabIndex = 10
        Me.btnCreer.UseVisualStyleBackColor = False
        '
        'BtnManuel
        '
        Me.BtnManuel.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnManuel.FlatAppearance.BorderSize = 0
        Me.BtnManuel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnManuel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnManuel.ForeColor = System.Drawing.Color.Navy
        Me.BtnManuel.Location = New System.Drawing.Point(620, 15)
        Me.BtnManuel.Name = "BtnManuel"
        Me.BtnManuel.Size = New System.Drawing.Size(145, 65)
        Me.BtnManuel.TabIndex = 8
        Me.BtnManuel.UseVisualStyleBackColor = False
        '
        'btnSupLigne
        '
        Me.btnSupLigne.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSupLigne.FlatAppearance.BorderSize = 0
        Me.btnSupLigne.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSupLigne.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSupLigne.ForeColor = System.Drawing.Color.Navy
        Me.btnSupLigne.Location = New System.Drawing.Point(10, 235)
        Me.btnSupLigne.Name = "btnSupLigne"
        Me.btnSupLigne.Size = New System.Drawing.Size(145, 65)
        Me.btnSupLigne.TabIndex = 0
        Me.btnSupLigne.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Gainsboro
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Navy
        Me.btnSave.Location = New System.Drawing.Point(165, 235)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(145, 65)
        Me.btnSave.TabIndex = 1
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.Gainsboro
        Me.btnPrint.FlatAppearance.BorderSize = 0
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Location = New System.Drawing.Point(320, 235)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(145, 65)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnValider
        '
        Me.btnValider.BackColor = System.Drawing.Color.Gainsboro
        Me.btnValider.FlatAppearance.BorderSize = 0
        Me.btnValider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValider.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValider.ForeColor = System.Drawing.Color.Navy
        Me.btnValider.Location = New System.Drawing.Point(12, 522)
        Me.btnValider.Name = "btnValider"
        Me.btnValider.Size = New System.Drawing.Size(145, 65)
        Me.btnValider.TabIndex = 3
        Me.btnValider.UseVisualStyleBackColor = False
        '
        'btnAnnuler
        '
        Me.btnAnnuler.BackColor = System.Drawing.Color.Gainsboro
        Me.btnAnnuler.FlatAppearance.BorderSize = 0
        Me.btnAnnuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnuler.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnuler.ForeColor = System.Drawing.Color.Navy
        Me.btnAnnuler.Location = New System.Drawing.Point(167, 522)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.Size = New System.Drawing.Size(145, 65)
        Me.btnAnnuler.TabIndex = 4
        Me.btnAnnuler.UseVisualStyleBackColor = False
        '
        'btnQuitter
        '
        Me.btnQuitter.BackColor = System.Drawing.Color.Gainsboro
        Me.btnQuitter.FlatAppearance.BorderSize = 0
        Me.btnQuitter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuitter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuitter.ForeColor = System.Drawing.Color.Navy
        Me.btnQuitter.Location = New System.Drawing.Point(643, 522)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(145, 65)
        Me.btnQuitter.TabIndex = 5
        Me.btnQuitter.UseVisualStyleBackColor = False
        '
        'GridListeProduit
        '
        Me.GridListeProduit.AllowUserToAddRows = False
        Me.GridListeProduit.AllowUserToDeleteRows = False
        Me.GridListeProduit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GridListeProduit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSupprimer, Me.colReference, Me.colDescription, Me.colTaille, Me.colCouleur, Me.colQuantite, Me.colCodebarre, Me.colZone})
        Me.GridListeProduit.Location = New System.Drawing.Point(10, 20)
        Me.GridListeProduit.MultiSelect = False
        Me.GridListeProduit.Name = "GridListeProduit"
        Me.GridListeProduit.RowHeadersVisible = False
        Me.GridListeProduit.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.GridListeProduit.Size = New System.Drawing.Size(756, 210)
        Me.GridListeProduit.TabIndex = 3
        '
        'colSupprimer
        '
        Me.colSupprimer.HeaderText = ""
        Me.colSupprimer.Name = "colSupprimer"
        Me.colSupprimer.Width = 50
        '
        'colReference
        '
        Me.colReference.HeaderText = ""
        Me.colReference.Name = "colReference"
        Me.colReference.ReadOnly = True
        Me.colReference.Width = 100
        '
        'colDescription
        '
        Me.colDescription.HeaderText = ""
        Me.colDescription.Name = "colDescription"
        Me.colDescription.ReadOnly = True
        Me.colDescription.Width = 180
        '
        'colTaille
        '
        Me.colTaille.HeaderText = ""
        Me.colTaille.Name = "colTaille"
        Me.colTaille.ReadOnly = True
        Me.colTaille.Width = 70
        '
        'colCouleur
        '
        Me.colCouleur.HeaderText = ""
        Me.colCouleur.Name = "colCouleur"
        Me.colCouleur.ReadOnly = True
        Me.colCouleur.Width = 90
        '
        'colQuantite
        '
        Me.colQuantite.HeaderText = ""
        Me.colQuantite.Name = "colQuantite"
        Me.colQuantite.ReadOnly = True
        Me.colQuantite.Width = 60
        '
        'colCodebarre
        '
        Me.colCodebarre.HeaderText = ""
        Me.colCodebarre.Name = "colCodebarre"
        Me.colCodebarre.ReadOnly = True
        Me.colCodebarre.Width = 110
        '
        'colZone
        '
        Me.colZone.HeaderText = "zone"
        Me.colZone.Name = "colZone"
        Me.colZone.ReadOnly = True
        Me.colZone.Width = 50
        '
        'retourProduits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.grpProduits)
        Me.Controls.Add(Me.GrpSaisie)
        Me.Controls.Add(Me.GrpEntete)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.btnValider)
        Me.MaximizeBox = False
        Me.Name = "retourProduits"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GrpEntete.ResumeLayout(False)
        Me.GrpEntete.PerformLayout()
        Me.GrpSaisie.ResumeLayout(False)
        Me.GrpSaisie.PerformLayout()
        Me.grpProduits.ResumeLayout(False)
        Me.grpProduits.PerformLayout()
        CType(Me.selectZone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridListeProduit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GrpEntete As System.Windows.Forms.GroupBox
    Friend WithEvents GrpSaisie As System.Windows.Forms.GroupBox
    Friend WithEvents grpProduits As System.Windows.Forms.GroupBox
    Friend WithEvents LblIdRetour As System.Windows.Forms.Label
    Friend WithEvents LblDate As System.Windows.Forms.Label
    Friend WithEvents lblQuantite As System.Windows.Forms.Label
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents lblZone As System.Windows.Forms.Label
    Friend WithEvents lblCodebarre As System.Windows.Forms.Label
    Friend WithEvents lbldescription As System.Windows.Forms.Label
    Friend WithEvents lblCouleur As System.Windows.Forms.Label
    Friend WithEvents lblTaille As System.Windows.Forms.Label
    Friend WithEvents TxtIdRetour As System.Windows.Forms.TextBox
    Friend WithEvents TxtDate As System.Windows.Forms.TextBox
    Friend WithEvents txtQuantite As System.Windows.Forms.TextBox
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents TxtCab As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents TxtCouleur As System.Windows.Forms.TextBox
    Friend WithEvents txtTaille As System.Windows.Forms.TextBox
    Friend WithEvents selectZone As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnCreer As System.Windows.Forms.Button
    Friend WithEvents BtnManuel As System.Windows.Forms.Button
    Friend WithEvents btnSupLigne As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnValider As System.Windows.Forms.Button
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents GridListeProduit As System.Windows.Forms.DataGridView
    Friend WithEvents colSupprimer As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colReference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTaille As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCouleur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colQuantite As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCodebarre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colZone As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
