<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VisuCaisseGlobal
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblArticlesVendus = New System.Windows.Forms.Label()
        Me.articlesVendus = New System.Windows.Forms.TextBox()
        Me.lblMontantvendus = New System.Windows.Forms.Label()
        Me.montantvendus = New System.Windows.Forms.TextBox()
        Me.btnCloture = New System.Windows.Forms.Button()
        Me.ArticleRetour = New System.Windows.Forms.TextBox()
        Me.lblArticlesRetour = New System.Windows.Forms.Label()
        Me.montantRetour = New System.Windows.Forms.TextBox()
        Me.lblMontantRetour = New System.Windows.Forms.Label()
        Me.montant = New System.Windows.Forms.TextBox()
        Me.lblMontant = New System.Windows.Forms.Label()
        Me.ArticleTotal = New System.Windows.Forms.TextBox()
        Me.lblArticlesTotal = New System.Windows.Forms.Label()
        Me.btndetail = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'lblArticlesVendus
        '
        Me.lblArticlesVendus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArticlesVendus.Location = New System.Drawing.Point(5, 1)
        Me.lblArticlesVendus.Name = "lblArticlesVendus"
        Me.lblArticlesVendus.Size = New System.Drawing.Size(133, 18)
        Me.lblArticlesVendus.TabIndex = 0
        Me.lblArticlesVendus.Text = "Label1"
        '
        'articlesVendus
        '
        Me.articlesVendus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.articlesVendus.Location = New System.Drawing.Point(8, 20)
        Me.articlesVendus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.articlesVendus.Name = "articlesVendus"
        Me.articlesVendus.ReadOnly = True
        Me.articlesVendus.Size = New System.Drawing.Size(168, 24)
        Me.articlesVendus.TabIndex = 1
        '
        'lblMontantvendus
        '
        Me.lblMontantvendus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontantvendus.Location = New System.Drawing.Point(237, 3)
        Me.lblMontantvendus.Name = "lblMontantvendus"
        Me.lblMontantvendus.Size = New System.Drawing.Size(117, 18)
        Me.lblMontantvendus.TabIndex = 2
        Me.lblMontantvendus.Text = "Label1"
        '
        'montantvendus
        '
        Me.montantvendus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.montantvendus.Location = New System.Drawing.Point(240, 22)
        Me.montantvendus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.montantvendus.Name = "montantvendus"
        Me.montantvendus.ReadOnly = True
        Me.montantvendus.Size = New System.Drawing.Size(167, 24)
        Me.montantvendus.TabIndex = 3
        '
        'btnCloture
        '
        Me.btnCloture.BackColor = System.Drawing.Color.LightGray
        Me.btnCloture.FlatAppearance.BorderSize = 0
        Me.btnCloture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloture.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCloture.ForeColor = System.Drawing.Color.Navy
        Me.btnCloture.Location = New System.Drawing.Point(239, 217)
        Me.btnCloture.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCloture.Name = "btnCloture"
        Me.btnCloture.Size = New System.Drawing.Size(169, 62)
        Me.btnCloture.TabIndex = 6
        Me.btnCloture.UseVisualStyleBackColor = False
        '
        'ArticleRetour
        '
        Me.ArticleRetour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleRetour.Location = New System.Drawing.Point(8, 81)
        Me.ArticleRetour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ArticleRetour.Name = "ArticleRetour"
        Me.ArticleRetour.ReadOnly = True
        Me.ArticleRetour.Size = New System.Drawing.Size(168, 24)
        Me.ArticleRetour.TabIndex = 8
        '
        'lblArticlesRetour
        '
        Me.lblArticlesRetour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArticlesRetour.Location = New System.Drawing.Point(5, 61)
        Me.lblArticlesRetour.Name = "lblArticlesRetour"
        Me.lblArticlesRetour.Size = New System.Drawing.Size(171, 18)
        Me.lblArticlesRetour.TabIndex = 7
        Me.lblArticlesRetour.Text = "Label1"
        '
        'montantRetour
        '
        Me.montantRetour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.montantRetour.Location = New System.Drawing.Point(240, 81)
        Me.montantRetour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.montantRetour.Name = "montantRetour"
        Me.montantRetour.ReadOnly = True
        Me.montantRetour.Size = New System.Drawing.Size(168, 24)
        Me.montantRetour.TabIndex = 10
        '
        'lblMontantRetour
        '
        Me.lblMontantRetour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontantRetour.Location = New System.Drawing.Point(237, 62)
        Me.lblMontantRetour.Name = "lblMontantRetour"
        Me.lblMontantRetour.Size = New System.Drawing.Size(117, 18)
        Me.lblMontantRetour.TabIndex = 9
        Me.lblMontantRetour.Text = "Label1"
        '
        'montant
        '
        Me.montant.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.montant.Location = New System.Drawing.Point(239, 142)
        Me.montant.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.montant.Name = "montant"
        Me.montant.ReadOnly = True
        Me.montant.Size = New System.Drawing.Size(168, 24)
        Me.montant.TabIndex = 14
        '
        'lblMontant
        '
        Me.lblMontant.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMontant.Location = New System.Drawing.Point(236, 123)
        Me.lblMontant.Name = "lblMontant"
        Me.lblMontant.Size = New System.Drawing.Size(117, 18)
        Me.lblMontant.TabIndex = 13
        Me.lblMontant.Text = "Label1"
        '
        'ArticleTotal
        '
        Me.ArticleTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArticleTotal.Location = New System.Drawing.Point(8, 142)
        Me.ArticleTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ArticleTotal.Name = "ArticleTotal"
        Me.ArticleTotal.ReadOnly = True
        Me.ArticleTotal.Size = New System.Drawing.Size(168, 24)
        Me.ArticleTotal.TabIndex = 12
        '
        'lblArticlesTotal
        '
        Me.lblArticlesTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArticlesTotal.Location = New System.Drawing.Point(5, 123)
        Me.lblArticlesTotal.Name = "lblArticlesTotal"
        Me.lblArticlesTotal.Size = New System.Drawing.Size(133, 18)
        Me.lblArticlesTotal.TabIndex = 11
        Me.lblArticlesTotal.Text = "Label1"
        '
        'btndetail
        '
        Me.btndetail.BackColor = System.Drawing.Color.Gainsboro
        Me.btndetail.FlatAppearance.BorderSize = 0
        Me.btndetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btndetail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndetail.ForeColor = System.Drawing.Color.Navy
        Me.btndetail.Image = My.Resources.Resources.articles
        Me.btndetail.Location = New System.Drawing.Point(8, 213)
        Me.btndetail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btndetail.Name = "btndetail"
        Me.btndetail.Size = New System.Drawing.Size(168, 70)
        Me.btndetail.TabIndex = 5
        Me.btndetail.UseVisualStyleBackColor = False
        '
        'VisuCaisseGlobal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(459, 319)
        Me.ControlBox = False
        Me.Controls.Add(Me.montant)
        Me.Controls.Add(Me.lblMontant)
        Me.Controls.Add(Me.ArticleTotal)
        Me.Controls.Add(Me.lblArticlesTotal)
        Me.Controls.Add(Me.montantRetour)
        Me.Controls.Add(Me.lblMontantRetour)
        Me.Controls.Add(Me.ArticleRetour)
        Me.Controls.Add(Me.lblArticlesRetour)
        Me.Controls.Add(Me.btnCloture)
        Me.Controls.Add(Me.btndetail)
        Me.Controls.Add(Me.montantvendus)
        Me.Controls.Add(Me.lblMontantvendus)
        Me.Controls.Add(Me.articlesVendus)
        Me.Controls.Add(Me.lblArticlesVendus)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VisuCaisseGlobal"
        Me.Text = "En cours caisse"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblArticlesVendus As System.Windows.Forms.Label
    Friend WithEvents articlesVendus As System.Windows.Forms.TextBox
    Friend WithEvents lblMontantvendus As System.Windows.Forms.Label
    Friend WithEvents montantvendus As System.Windows.Forms.TextBox
    Friend WithEvents btndetail As System.Windows.Forms.Button
    Friend WithEvents btnCloture As System.Windows.Forms.Button
    Friend WithEvents ArticleRetour As System.Windows.Forms.TextBox
    Friend WithEvents lblArticlesRetour As System.Windows.Forms.Label
    Friend WithEvents montantRetour As System.Windows.Forms.TextBox
    Friend WithEvents lblMontantRetour As System.Windows.Forms.Label
    Friend WithEvents montant As System.Windows.Forms.TextBox
    Friend WithEvents lblMontant As System.Windows.Forms.Label
    Friend WithEvents ArticleTotal As System.Windows.Forms.TextBox
    Friend WithEvents lblArticlesTotal As System.Windows.Forms.Label
End Class
