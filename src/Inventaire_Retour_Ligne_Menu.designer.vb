<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inventaire_Retour_Ligne_Menu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inventaire_Retour_Ligne_Menu))
        Me.btnAnnuler = New System.Windows.Forms.Button()
        Me.btnValider = New System.Windows.Forms.Button()
        Me.txtqte = New System.Windows.Forms.TextBox()
        Me.txtadd = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblqte = New System.Windows.Forms.Label()
        Me.lbladd = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnAnnuler
        '
        Me.btnAnnuler.BackColor = System.Drawing.Color.Gainsboro
        Me.btnAnnuler.Enabled = False
        Me.btnAnnuler.FlatAppearance.BorderSize = 0
        Me.btnAnnuler.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnuler.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnuler.ForeColor = System.Drawing.Color.Navy
        Me.btnAnnuler.Image = CType(resources.GetObject("btnAnnuler.Image"), System.Drawing.Image)
        Me.btnAnnuler.Location = New System.Drawing.Point(38, 119)
        Me.btnAnnuler.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.Size = New System.Drawing.Size(161, 36)
        Me.btnAnnuler.TabIndex = 18
        Me.btnAnnuler.UseVisualStyleBackColor = False
        '
        'btnValider
        '
        Me.btnValider.BackColor = System.Drawing.Color.Gainsboro
        Me.btnValider.Enabled = False
        Me.btnValider.FlatAppearance.BorderSize = 0
        Me.btnValider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnValider.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValider.ForeColor = System.Drawing.Color.Navy
        Me.btnValider.Image = CType(resources.GetObject("btnValider.Image"), System.Drawing.Image)
        Me.btnValider.Location = New System.Drawing.Point(39, 75)
        Me.btnValider.Margin = New System.Windows.Forms.Padding(4)
        Me.btnValider.Name = "btnValider"
        Me.btnValider.Size = New System.Drawing.Size(158, 36)
        Me.btnValider.TabIndex = 21
        Me.btnValider.UseVisualStyleBackColor = False
        '
        'txtqte
        '
        Me.txtqte.Enabled = False
        Me.txtqte.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtqte.Location = New System.Drawing.Point(14, 28)
        Me.txtqte.Margin = New System.Windows.Forms.Padding(4)
        Me.txtqte.Name = "txtqte"
        Me.txtqte.Size = New System.Drawing.Size(88, 22)
        Me.txtqte.TabIndex = 22
        '
        'txtadd
        '
        Me.txtadd.Enabled = False
        Me.txtadd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtadd.Location = New System.Drawing.Point(135, 28)
        Me.txtadd.Margin = New System.Windows.Forms.Padding(4)
        Me.txtadd.Name = "txtadd"
        Me.txtadd.Size = New System.Drawing.Size(88, 22)
        Me.txtadd.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(109, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 20)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "+"
        '
        'lblqte
        '
        Me.lblqte.AutoSize = True
        Me.lblqte.Location = New System.Drawing.Point(11, 9)
        Me.lblqte.Name = "lblqte"
        Me.lblqte.Size = New System.Drawing.Size(39, 13)
        Me.lblqte.TabIndex = 25
        Me.lblqte.Text = "Label2"
        '
        'lbladd
        '
        Me.lbladd.AutoSize = True
        Me.lbladd.Location = New System.Drawing.Point(132, 9)
        Me.lbladd.Name = "lbladd"
        Me.lbladd.Size = New System.Drawing.Size(39, 13)
        Me.lbladd.TabIndex = 26
        Me.lbladd.Text = "Label3"
        '
        'Inventaire_Retour_Ligne_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(237, 168)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbladd)
        Me.Controls.Add(Me.lblqte)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtadd)
        Me.Controls.Add(Me.txtqte)
        Me.Controls.Add(Me.btnValider)
        Me.Controls.Add(Me.btnAnnuler)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Inventaire_Retour_Ligne_Menu"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents btnValider As System.Windows.Forms.Button
    Friend WithEvents txtqte As System.Windows.Forms.TextBox
    Friend WithEvents txtadd As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblqte As System.Windows.Forms.Label
    Friend WithEvents lbladd As System.Windows.Forms.Label
End Class
