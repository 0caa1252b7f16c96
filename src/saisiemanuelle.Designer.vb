<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class saisiemanuelle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblReference = New System.Windows.Forms.Label()
        Me.PointageDataSet = New WindowsApplication1.pointageDataSet()
        Me.ReferenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReferenceTableAdapter = New WindowsApplication1.pointageDataSetTableAdapters.referenceTableAdapter()
        Me.Reference = New System.Windows.Forms.ComboBox()
        Me.lblcolor = New System.Windows.Forms.Label()
        Me.lblTaille = New System.Windows.Forms.Label()
        Me.TailleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TailleTableAdapter = New WindowsApplication1.pointageDataSetTableAdapters.tailleTableAdapter()
        Me.Taille = New System.Windows.Forms.ComboBox()
        Me.CouleurBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CouleurTableAdapter = New WindowsApplication1.pointageDataSetTableAdapters.couleurTableAdapter()
        Me.Couleur = New System.Windows.Forms.ComboBox()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.BtnOK = New System.Windows.Forms.Button()
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TailleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CouleurBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblReference
        '
        Me.lblReference.AutoSize = True
        Me.lblReference.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReference.ForeColor = System.Drawing.Color.Navy
        Me.lblReference.Location = New System.Drawing.Point(3, 14)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(88, 19)
        Me.lblReference.TabIndex = 21
        Me.lblReference.Text = "Reference"
        '
        'PointageDataSet
        '
        Me.PointageDataSet.DataSetName = "pointageDataSet"
        Me.PointageDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReferenceBindingSource
        '
        Me.ReferenceBindingSource.DataMember = "reference"
        Me.ReferenceBindingSource.DataSource = Me.PointageDataSet
        '
        'ReferenceTableAdapter
        '
        Me.ReferenceTableAdapter.ClearBeforeFill = True
        '
        'Reference
        '
        Me.Reference.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Reference.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Reference.DataSource = Me.ReferenceBindingSource
        Me.Reference.DisplayMember = "reference"
        Me.Reference.Location = New System.Drawing.Point(6, 34)
        Me.Reference.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Reference.Name = "Reference"
        Me.Reference.Size = New System.Drawing.Size(203, 26)
        Me.Reference.TabIndex = 22
        Me.Reference.ValueMember = "reference"
        '
        'lblcolor
        '
        Me.lblcolor.AutoSize = True
        Me.lblcolor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcolor.ForeColor = System.Drawing.Color.Navy
        Me.lblcolor.Location = New System.Drawing.Point(3, 89)
        Me.lblcolor.Name = "lblcolor"
        Me.lblcolor.Size = New System.Drawing.Size(71, 19)
        Me.lblcolor.TabIndex = 24
        Me.lblcolor.Text = "Couleur"
        '
        'lblTaille
        '
        Me.lblTaille.AutoSize = True
        Me.lblTaille.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaille.ForeColor = System.Drawing.Color.Navy
        Me.lblTaille.Location = New System.Drawing.Point(199, 89)
        Me.lblTaille.Name = "lblTaille"
        Me.lblTaille.Size = New System.Drawing.Size(48, 19)
        Me.lblTaille.TabIndex = 26
        Me.lblTaille.Text = "Taille"
        '
        'TailleBindingSource
        '
        Me.TailleBindingSource.DataMember = "taille"
        Me.TailleBindingSource.DataSource = Me.PointageDataSet
        '
        'TailleTableAdapter
        '
        Me.TailleTableAdapter.ClearBeforeFill = True
        '
        'Taille
        '
        Me.Taille.DataSource = Me.TailleBindingSource
        Me.Taille.DisplayMember = "taille"
        Me.Taille.Enabled = False
        Me.Taille.Location = New System.Drawing.Point(202, 108)
        Me.Taille.Name = "Taille"
        Me.Taille.Size = New System.Drawing.Size(122, 26)
        Me.Taille.TabIndex = 27
        '
        'CouleurBindingSource
        '
        Me.CouleurBindingSource.DataMember = "couleur"
        Me.CouleurBindingSource.DataSource = Me.PointageDataSet
        '
        'CouleurTableAdapter
        '
        Me.CouleurTableAdapter.ClearBeforeFill = True
        '
        'Couleur
        '
        Me.Couleur.DataSource = Me.CouleurBindingSource
        Me.Couleur.DisplayMember = "couleur"
        Me.Couleur.Enabled = False
        Me.Couleur.Location = New System.Drawing.Point(6, 108)
        Me.Couleur.Name = "Couleur"
        Me.Couleur.Size = New System.Drawing.Size(122, 26)
        Me.Couleur.TabIndex = 28
        '
        'btnQuitter
        '
        Me.btnQuitter.BackColor = System.Drawing.Color.LightGray
        Me.btnQuitter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuitter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuitter.ForeColor = System.Drawing.Color.Navy
        Me.btnQuitter.Location = New System.Drawing.Point(212, 151)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(112, 48)
        Me.btnQuitter.TabIndex = 29
        Me.btnQuitter.Text = "ouvrirfermer"
        Me.btnQuitter.UseVisualStyleBackColor = False
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.Color.LightGray
        Me.BtnOK.CausesValidation = False
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.ForeColor = System.Drawing.Color.Navy
        Me.BtnOK.Location = New System.Drawing.Point(6, 151)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(112, 48)
        Me.BtnOK.TabIndex = 30
        Me.BtnOK.Text = "ouvrirfermer"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'saisiemanuelle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnQuitter
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(346, 222)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.Couleur)
        Me.Controls.Add(Me.Taille)
        Me.Controls.Add(Me.lblTaille)
        Me.Controls.Add(Me.lblcolor)
        Me.Controls.Add(Me.Reference)
        Me.Controls.Add(Me.lblReference)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "saisiemanuelle"
        Me.Text = "saisiemanuelle"
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TailleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CouleurBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblReference As System.Windows.Forms.Label
    Friend WithEvents PointageDataSet As WindowsApplication1.pointageDataSet
    Friend WithEvents ReferenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReferenceTableAdapter As WindowsApplication1.pointageDataSetTableAdapters.referenceTableAdapter
    Friend WithEvents Reference As System.Windows.Forms.ComboBox
    Friend WithEvents lblcolor As System.Windows.Forms.Label
    Friend WithEvents lblTaille As System.Windows.Forms.Label
    Friend WithEvents TailleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TailleTableAdapter As WindowsApplication1.pointageDataSetTableAdapters.tailleTableAdapter
    Friend WithEvents Taille As System.Windows.Forms.ComboBox
    Friend WithEvents CouleurBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CouleurTableAdapter As WindowsApplication1.pointageDataSetTableAdapters.couleurTableAdapter
    Friend WithEvents Couleur As System.Windows.Forms.ComboBox
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents BtnOK As System.Windows.Forms.Button
End Class
