<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saisie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(saisie))
        Me.cab = New System.Windows.Forms.TextBox()
        Me.taille = New System.Windows.Forms.Label()
        Me.description = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.information = New System.Windows.Forms.ToolStripStatusLabel()
        Me.avancement = New System.Windows.Forms.ToolStripProgressBar()
        Me.feu = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblCab = New System.Windows.Forms.Label()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblTaille = New System.Windows.Forms.Label()
        Me.couleur = New System.Windows.Forms.Label()
        Me.lblCouleur = New System.Windows.Forms.Label()
        Me.lblreference = New System.Windows.Forms.Label()
        Me.Reference = New System.Windows.Forms.Label()
        Me.lblcabfixe = New System.Windows.Forms.Label()
        Me.cabfixe = New System.Windows.Forms.Label()
        Me.chkretour = New System.Windows.Forms.CheckBox()
        Me.BtnManuel = New System.Windows.Forms.Button()
        Me.prix = New System.Windows.Forms.Label()
        Me.lblPrix = New System.Windows.Forms.Label()
        Me.ActionMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Retour = New System.Windows.Forms.ToolStripMenuItem()
        Me.Inventaire = New System.Windows.Forms.ToolStripMenuItem()
        Me.remontes = New System.Windows.Forms.ToolStripMenuItem()
        Me.Descente = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetourDefectueux = New System.Windows.Forms.ToolStripMenuItem()
        Me.Prixsolde = New System.Windows.Forms.Label()
        Me.lblPrixSolde = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btncloture = New System.Windows.Forms.Button()
        Me.logo = New System.Windows.Forms.PictureBox()
        Me.encours = New System.Windows.Forms.Button()
        Me.libellepromo = New System.Windows.Forms.Label()
        Me.indexvente = New System.Windows.Forms.Label()
        Me.Btnchangeprix = New System.Windows.Forms.Button()
        Me.PointageDataSet = New WindowsApplication1.pointageDataSet()
        Me.ProduitsCompletsTableAdapter = New WindowsApplication1.pointageDataSetTableAdapters.produitscompletsTableAdapter()
        Me.Prix_venteTableAdapter = New WindowsApplication1.pointageDataSetTableAdapters.prix_venteTableAdapter()
        Me.ActionMenu.SuspendLayout()
        CType(Me.logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cab
        '
        Me.cab.Enabled = False
        Me.cab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cab.Location = New System.Drawing.Point(14, 33)
        Me.cab.Margin = New System.Windows.Forms.Padding(5)
        Me.cab.Name = "cab"
        Me.cab.ReadOnly = True
        Me.cab.Size = New System.Drawing.Size(285, 26)
        Me.cab.TabIndex = 0
        '
        'taille
        '
        Me.taille.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.taille.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taille.Location = New System.Drawing.Point(11, 304)
        Me.taille.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.taille.Name = "taille"
        Me.taille.Size = New System.Drawing.Size(200, 28)
        Me.taille.TabIndex = 7
        '
        'description
        '
        Me.description.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.description.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.description.Location = New System.Drawing.Point(11, 190)
        Me.description.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.description.Name = "description"
        Me.description.Size = New System.Drawing.Size(498, 28)
        Me.description.TabIndex = 8
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.information, Me.avancement, Me.feu})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 493)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(535, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'information
        '
        Me.information.Name = "information"
        Me.information.Size = New System.Drawing.Size(392, 26)
        Me.information.Spring = True
        Me.information.Text = "info"
        '
        'avancement
        '
        Me.avancement.AutoSize = False
        Me.avancement.Name = "avancement"
        Me.avancement.Size = New System.Drawing.Size(60, 25)
        Me.avancement.Visible = False
        '
        'feu
        '
        Me.feu.AutoSize = False
        Me.feu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.feu.IsLink = True
        Me.feu.Name = "feu"
        Me.feu.Size = New System.Drawing.Size(20, 26)
        Me.feu.Text = "image"
        '
        'lblCab
        '
        Me.lblCab.AutoSize = True
        Me.lblCab.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCab.ForeColor = System.Drawing.Color.Navy
        Me.lblCab.Location = New System.Drawing.Point(10, 9)
        Me.lblCab.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblCab.Name = "lblCab"
        Me.lblCab.Size = New System.Drawing.Size(116, 22)
        Me.lblCab.TabIndex = 10
        Me.lblCab.Text = "Code Barre"
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ForeColor = System.Drawing.Color.Navy
        Me.lblDescription.Location = New System.Drawing.Point(7, 168)
        Me.lblDescription.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(117, 22)
        Me.lblDescription.TabIndex = 11
        Me.lblDescription.Text = "Description"
        '
        'lblTaille
        '
        Me.lblTaille.AutoSize = True
        Me.lblTaille.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaille.ForeColor = System.Drawing.Color.Navy
        Me.lblTaille.Location = New System.Drawing.Point(6, 280)
        Me.lblTaille.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblTaille.Name = "lblTaille"
        Me.lblTaille.Size = New System.Drawing.Size(59, 22)
        Me.lblTaille.TabIndex = 12
        Me.lblTaille.Text = "Taille"
        '
        'couleur
        '
        Me.couleur.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.couleur.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.couleur.Location = New System.Drawing.Point(10, 370)
        Me.couleur.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.couleur.Name = "couleur"
        Me.couleur.Size = New System.Drawing.Size(200, 28)
        Me.couleur.TabIndex = 13
        '
        'lblCouleur
        '
        Me.lblCouleur.AutoSize = True
        Me.lblCouleur.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCouleur.ForeColor = System.Drawing.Color.Navy
        Me.lblCouleur.Location = New System.Drawing.Point(6, 348)
        Me.lblCouleur.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblCouleur.Name = "lblCouleur"
        Me.lblCouleur.Size = New System.Drawing.Size(84, 22)
        Me.lblCouleur.TabIndex = 14
        Me.lblCouleur.Text = "Couleur"
        '
        'lblreference
        '
        Me.lblreference.AutoSize = True
        Me.lblreference.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreference.ForeColor = System.Drawing.Color.Navy
        Me.lblreference.Location = New System.Drawing.Point(6, 226)
        Me.lblreference.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblreference.Name = "lblreference"
        Me.lblreference.Size = New System.Drawing.Size(104, 22)
        Me.lblreference.TabIndex = 16
        Me.lblreference.Text = "Reference"
        '
        'Reference
        '
        Me.Reference.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Reference.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reference.Location = New System.Drawing.Point(11, 248)
        Me.Reference.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Reference.Name = "Reference"
        Me.Reference.Size = New System.Drawing.Size(498, 28)
        Me.Reference.TabIndex = 15
        '
        'lblcabfixe
        '
        Me.lblcabfixe.AutoSize = True
        Me.lblcabfixe.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcabfixe.ForeColor = System.Drawing.Color.Navy
        Me.lblcabfixe.Location = New System.Drawing.Point(6, 108)
        Me.lblcabfixe.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblcabfixe.Name = "lblcabfixe"
        Me.lblcabfixe.Size = New System.Drawing.Size(44, 22)
        Me.lblcabfixe.TabIndex = 19
        Me.lblcabfixe.Text = "cab"
        '
        'cabfixe
        '
        Me.cabfixe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cabfixe.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cabfixe.Location = New System.Drawing.Point(11, 132)
        Me.cabfixe.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.cabfixe.Name = "cabfixe"
        Me.cabfixe.Size = New System.Drawing.Size(498, 28)
        Me.cabfixe.TabIndex = 18
        '
        'chkretour
        '
        Me.chkretour.Enabled = False
        Me.chkretour.Location = New System.Drawing.Point(15, 72)
        Me.chkretour.Margin = New System.Windows.Forms.Padding(5)
        Me.chkretour.Name = "chkretour"
        Me.chkretour.Size = New System.Drawing.Size(100, 31)
        Me.chkretour.TabIndex = 20
        Me.chkretour.Text = "Retour"
        Me.chkretour.UseVisualStyleBackColor = True
        '
        'BtnManuel
        '
        Me.BtnManuel.Enabled = False
        Me.BtnManuel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnManuel.Location = New System.Drawing.Point(206, 69)
        Me.BtnManuel.Margin = New System.Windows.Forms.Padding(5)
        Me.BtnManuel.Name = "BtnManuel"
        Me.BtnManuel.Size = New System.Drawing.Size(94, 42)
        Me.BtnManuel.TabIndex = 21
        Me.BtnManuel.UseVisualStyleBackColor = True
        '
        'prix
        '
        Me.prix.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prix.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.prix.Location = New System.Drawing.Point(309, 304)
        Me.prix.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.prix.Name = "prix"
        Me.prix.Size = New System.Drawing.Size(200, 28)
        Me.prix.TabIndex = 22
        '
        'lblPrix
        '
        Me.lblPrix.AutoSize = True
        Me.lblPrix.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrix.ForeColor = System.Drawing.Color.Navy
        Me.lblPrix.Location = New System.Drawing.Point(300, 280)
        Me.lblPrix.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblPrix.Name = "lblPrix"
        Me.lblPrix.Size = New System.Drawing.Size(47, 22)
        Me.lblPrix.TabIndex = 23
        Me.lblPrix.Text = "Prix"
        '
        'ActionMenu
        '
        Me.ActionMenu.AllowDrop = True
        Me.ActionMenu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ActionMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Retour, Me.Inventaire, Me.remontes, Me.Descente, Me.RetourDefectueux})
        Me.ActionMenu.Name = "ActionMenu"
        Me.ActionMenu.ShowImageMargin = False
        Me.ActionMenu.Size = New System.Drawing.Size(186, 124)
        '
        'Retour
        '
        Me.Retour.Name = "Retour"
        Me.Retour.Size = New System.Drawing.Size(185, 24)
        Me.Retour.Text = "Retour produits"
        '
        'Inventaire
        '
        Me.Inventaire.Name = "Inventaire"
        Me.Inventaire.Size = New System.Drawing.Size(185, 24)
        Me.Inventaire.Text = "Inventaire"
        '
        'remontes
        '
        Me.remontes.Name = "remontes"
        Me.remontes.Size = New System.Drawing.Size(185, 24)
        Me.remontes.Text = "ssss"
        '
        'Descente
        '
        Me.Descente.Name = "Descente"
        Me.Descente.Size = New System.Drawing.Size(185, 24)
        Me.Descente.Text = "qqqqq"
        '
        'RetourDefectueux
        '
        Me.RetourDefectueux.Name = "RetourDefectueux"
        Me.RetourDefectueux.Size = New System.Drawing.Size(185, 24)
        Me.RetourDefectueux.Text = "Retour défectueux"
        '
        'Prixsolde
        '
        Me.Prixsolde.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Prixsolde.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prixsolde.Location = New System.Drawing.Point(306, 372)
        Me.Prixsolde.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Prixsolde.Name = "Prixsolde"
        Me.Prixsolde.Size = New System.Drawing.Size(203, 28)
        Me.Prixsolde.TabIndex = 25
        Me.Prixsolde.Visible = False
        '
        'lblPrixSolde
        '
        Me.lblPrixSolde.AutoSize = True
        Me.lblPrixSolde.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrixSolde.ForeColor = System.Drawing.Color.Navy
        Me.lblPrixSolde.Location = New System.Drawing.Point(235, 282)
        Me.lblPrixSolde.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblPrixSolde.Name = "lblPrixSolde"
        Me.lblPrixSolde.Size = New System.Drawing.Size(0, 19)
        Me.lblPrixSolde.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(300, 358)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 22)
        Me.Label1.TabIndex = 28
        '
        'btncloture
        '
        Me.btncloture.BackColor = System.Drawing.Color.Gainsboro
        Me.btncloture.Enabled = False
        Me.btncloture.FlatAppearance.BorderSize = 0
        Me.btncloture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncloture.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncloture.ForeColor = System.Drawing.Color.Navy
        Me.btncloture.Image = CType(resources.GetObject("btncloture.Image"), System.Drawing.Image)
        Me.btncloture.Location = New System.Drawing.Point(11, 405)
        Me.btncloture.Margin = New System.Windows.Forms.Padding(5)
        Me.btncloture.Name = "btncloture"
        Me.btncloture.Size = New System.Drawing.Size(185, 79)
        Me.btncloture.TabIndex = 29
        Me.btncloture.UseVisualStyleBackColor = False
        '
        'logo
        '
        Me.logo.ErrorImage = Nothing
        Me.logo.Image = CType(resources.GetObject("logo.Image"), System.Drawing.Image)
        Me.logo.Location = New System.Drawing.Point(335, 9)
        Me.logo.Margin = New System.Windows.Forms.Padding(5)
        Me.logo.Name = "logo"
        Me.logo.Size = New System.Drawing.Size(169, 74)
        Me.logo.TabIndex = 24
        Me.logo.TabStop = False
        '
        'encours
        '
        Me.encours.BackColor = System.Drawing.Color.Gainsboro
        Me.encours.Enabled = False
        Me.encours.FlatAppearance.BorderSize = 0
        Me.encours.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.encours.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.encours.ForeColor = System.Drawing.Color.Navy
        Me.encours.Image = CType(resources.GetObject("encours.Image"), System.Drawing.Image)
        Me.encours.Location = New System.Drawing.Point(335, 405)
        Me.encours.Margin = New System.Windows.Forms.Padding(5)
        Me.encours.Name = "encours"
        Me.encours.Size = New System.Drawing.Size(185, 79)
        Me.encours.TabIndex = 17
        Me.encours.UseVisualStyleBackColor = False
        '
        'libellepromo
        '
        Me.libellepromo.AutoSize = True
        Me.libellepromo.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.libellepromo.ForeColor = System.Drawing.Color.Navy
        Me.libellepromo.Location = New System.Drawing.Point(300, 348)
        Me.libellepromo.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.libellepromo.Name = "libellepromo"
        Me.libellepromo.Size = New System.Drawing.Size(24, 22)
        Me.libellepromo.TabIndex = 30
        Me.libellepromo.Text = "C"
        Me.libellepromo.Visible = False
        '
        'indexvente
        '
        Me.indexvente.Location = New System.Drawing.Point(335, 88)
        Me.indexvente.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.indexvente.Name = "indexvente"
        Me.indexvente.Size = New System.Drawing.Size(169, 22)
        Me.indexvente.TabIndex = 31
        '
        'Btnchangeprix
        '
        Me.Btnchangeprix.Location = New System.Drawing.Point(229, 334)
        Me.Btnchangeprix.Margin = New System.Windows.Forms.Padding(2)
        Me.Btnchangeprix.Name = "Btnchangeprix"
        Me.Btnchangeprix.Size = New System.Drawing.Size(54, 36)
        Me.Btnchangeprix.TabIndex = 32
        Me.Btnchangeprix.Text = "€"
        Me.Btnchangeprix.UseVisualStyleBackColor = True
        Me.Btnchangeprix.Visible = False
        '
        'PointageDataSet
        '
        Me.PointageDataSet.DataSetName = "pointageDataSet"
        Me.PointageDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProduitsCompletsTableAdapter
        '
        Me.ProduitsCompletsTableAdapter.ClearBeforeFill = True
        '
        'Prix_venteTableAdapter
        '
        Me.Prix_venteTableAdapter.ClearBeforeFill = True
        '
        'saisie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(535, 515)
        Me.ContextMenuStrip = Me.ActionMenu
        Me.Controls.Add(Me.Btnchangeprix)
        Me.Controls.Add(Me.indexvente)
        Me.Controls.Add(Me.libellepromo)
        Me.Controls.Add(Me.btncloture)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblPrixSolde)
        Me.Controls.Add(Me.Prixsolde)
        Me.Controls.Add(Me.prix)
        Me.Controls.Add(Me.BtnManuel)
        Me.Controls.Add(Me.lblPrix)
        Me.Controls.Add(Me.chkretour)
        Me.Controls.Add(Me.lblcabfixe)
        Me.Controls.Add(Me.cabfixe)
        Me.Controls.Add(Me.logo)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.Reference)
        Me.Controls.Add(Me.lblTaille)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.lblreference)
        Me.Controls.Add(Me.cab)
        Me.Controls.Add(Me.couleur)
        Me.Controls.Add(Me.lblCouleur)
        Me.Controls.Add(Me.taille)
        Me.Controls.Add(Me.encours)
        Me.Controls.Add(Me.description)
        Me.Controls.Add(Me.lblCab)
        Me.Font = New System.Drawing.Font("Arial", 10.97143!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.Name = "saisie"
        Me.Text = "pointage des ventes"
        Me.ActionMenu.ResumeLayout(False)
        CType(Me.logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cab As System.Windows.Forms.TextBox
    Friend WithEvents PointageDataSet As WindowsApplication1.pointageDataSet
    Friend WithEvents taille As System.Windows.Forms.Label
    Friend WithEvents description As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents avancement As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents information As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents feu As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblCab As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblTaille As System.Windows.Forms.Label
    Friend WithEvents couleur As System.Windows.Forms.Label
    Friend WithEvents lblCouleur As System.Windows.Forms.Label
    Friend WithEvents lblreference As System.Windows.Forms.Label
    Friend WithEvents Reference As System.Windows.Forms.Label
    Friend WithEvents encours As System.Windows.Forms.Button
    Friend WithEvents ProduitsCompletsTableAdapter As WindowsApplication1.pointageDataSetTableAdapters.produitscompletsTableAdapter
    Friend WithEvents lblcabfixe As System.Windows.Forms.Label
    Friend WithEvents cabfixe As System.Windows.Forms.Label
    Friend WithEvents chkretour As System.Windows.Forms.CheckBox
    Friend WithEvents BtnManuel As System.Windows.Forms.Button
    Friend WithEvents prix As System.Windows.Forms.Label
    Friend WithEvents lblPrix As System.Windows.Forms.Label
    Friend WithEvents Prix_venteTableAdapter As WindowsApplication1.pointageDataSetTableAdapters.prix_venteTableAdapter
    Friend WithEvents ActionMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents remontes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Descente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents logo As System.Windows.Forms.PictureBox
    Friend WithEvents Prixsolde As System.Windows.Forms.Label
    Friend WithEvents lblPrixSolde As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btncloture As System.Windows.Forms.Button
    Friend WithEvents libellepromo As System.Windows.Forms.Label
    Friend WithEvents Inventaire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Retour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetourDefectueux As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents indexvente As System.Windows.Forms.Label
    Friend WithEvents Btnchangeprix As System.Windows.Forms.Button

End Class
