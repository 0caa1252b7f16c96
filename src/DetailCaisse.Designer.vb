<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailCaisse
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DetailCaisse))
        Me.Ventescompletes = New System.Windows.Forms.DataGridView()
        Me.datevent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.codebarre = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.reference = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.taille = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.couleur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.index = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.export = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PV_TTC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VentescompletesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PointageDataSet = New WindowsApplication1.pointageDataSet()
        Me.btnSupprimer = New System.Windows.Forms.Button()
        Me.btnQuitter = New System.Windows.Forms.Button()
        Me.BtnImprimer = New System.Windows.Forms.Button()
        Me.VentescompletesTableAdapter = New WindowsApplication1.pointageDataSetTableAdapters.ventescompletesTableAdapter()
        CType(Me.Ventescompletes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VentescompletesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Ventescompletes
        '
        Me.Ventescompletes.AllowUserToAddRows = False
        Me.Ventescompletes.AllowUserToDeleteRows = False
        Me.Ventescompletes.AllowUserToResizeColumns = False
        Me.Ventescompletes.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Ventescompletes.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.Ventescompletes.AutoGenerateColumns = False
        Me.Ventescompletes.BackgroundColor = System.Drawing.Color.Bisque
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ventescompletes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.Ventescompletes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.datevent, Me.codebarre, Me.reference, Me.description, Me.taille, Me.couleur, Me.index, Me.export, Me.qte, Me.PV_TTC})
        Me.Ventescompletes.DataSource = Me.VentescompletesBindingSource
        Me.Ventescompletes.GridColor = System.Drawing.Color.Lavender
        Me.Ventescompletes.Location = New System.Drawing.Point(12, 25)
        Me.Ventescompletes.Name = "Ventescompletes"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ventescompletes.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.Ventescompletes.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Ventescompletes.Size = New System.Drawing.Size(719, 220)
        Me.Ventescompletes.TabIndex = 2
        '
        'datevent
        '
        Me.datevent.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.datevent.DataPropertyName = "datevente"
        Me.datevent.HeaderText = "Date"
        Me.datevent.Name = "datevent"
        Me.datevent.ReadOnly = True
        Me.datevent.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.datevent.Width = 5
        '
        'codebarre
        '
        Me.codebarre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.codebarre.DataPropertyName = "codebarre"
        Me.codebarre.HeaderText = "code barre"
        Me.codebarre.Name = "codebarre"
        Me.codebarre.ReadOnly = True
        Me.codebarre.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.codebarre.Width = 5
        '
        'reference
        '
        Me.reference.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.reference.DataPropertyName = "reference"
        Me.reference.HeaderText = "reference"
        Me.reference.Name = "reference"
        Me.reference.ReadOnly = True
        Me.reference.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.reference.Width = 5
        '
        'description
        '
        Me.description.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.description.DataPropertyName = "description"
        Me.description.HeaderText = "designation"
        Me.description.Name = "description"
        Me.description.ReadOnly = True
        Me.description.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.description.Width = 5
        '
        'taille
        '
        Me.taille.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.taille.DataPropertyName = "taille"
        Me.taille.HeaderText = "taille"
        Me.taille.Name = "taille"
        Me.taille.ReadOnly = True
        Me.taille.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.taille.Width = 65
        '
        'couleur
        '
        Me.couleur.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.couleur.DataPropertyName = "couleur"
        Me.couleur.HeaderText = "couleur"
        Me.couleur.Name = "couleur"
        Me.couleur.ReadOnly = True
        Me.couleur.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.couleur.Width = 81
        '
        'index
        '
        Me.index.DataPropertyName = "index"
        Me.index.HeaderText = "index"
        Me.index.Name = "index"
        Me.index.ReadOnly = True
        Me.index.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.index.Visible = False
        '
        'export
        '
        Me.export.DataPropertyName = "export"
        Me.export.HeaderText = "export"
        Me.export.Name = "export"
        Me.export.ReadOnly = True
        Me.export.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.export.Visible = False
        '
        'qte
        '
        Me.qte.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.qte.DataPropertyName = "quantite"
        Me.qte.HeaderText = "qte"
        Me.qte.Name = "qte"
        Me.qte.ReadOnly = True
        Me.qte.Width = 53
        '
        'PV_TTC
        '
        Me.PV_TTC.DataPropertyName = "PV_TTC"
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.PV_TTC.DefaultCellStyle = DataGridViewCellStyle5
        Me.PV_TTC.HeaderText = "PV"
        Me.PV_TTC.Name = "PV_TTC"
        Me.PV_TTC.ReadOnly = True
        '
        'VentescompletesBindingSource
        '
        Me.VentescompletesBindingSource.DataMember = "ventescompletes"
        Me.VentescompletesBindingSource.DataSource = Me.PointageDataSet
        '
        'PointageDataSet
        '
        Me.PointageDataSet.DataSetName = "pointageDataSet"
        Me.PointageDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSupprimer
        '
        Me.btnSupprimer.BackColor = System.Drawing.Color.LightGray
        Me.btnSupprimer.FlatAppearance.BorderSize = 0
        Me.btnSupprimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSupprimer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSupprimer.ForeColor = System.Drawing.Color.Navy
        Me.btnSupprimer.Image = CType(resources.GetObject("btnSupprimer.Image"), System.Drawing.Image)
        Me.btnSupprimer.Location = New System.Drawing.Point(12, 251)
        Me.btnSupprimer.Name = "btnSupprimer"
        Me.btnSupprimer.Size = New System.Drawing.Size(166, 70)
        Me.btnSupprimer.TabIndex = 18
        Me.btnSupprimer.UseVisualStyleBackColor = False
        '
        'btnQuitter
        '
        Me.btnQuitter.BackColor = System.Drawing.Color.LightGray
        Me.btnQuitter.FlatAppearance.BorderSize = 0
        Me.btnQuitter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuitter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuitter.ForeColor = System.Drawing.Color.Navy
        Me.btnQuitter.Image = CType(resources.GetObject("btnQuitter.Image"), System.Drawing.Image)
        Me.btnQuitter.Location = New System.Drawing.Point(566, 251)
        Me.btnQuitter.Name = "btnQuitter"
        Me.btnQuitter.Size = New System.Drawing.Size(164, 68)
        Me.btnQuitter.TabIndex = 19
        Me.btnQuitter.UseVisualStyleBackColor = False
        '
        'BtnImprimer
        '
        Me.BtnImprimer.BackColor = System.Drawing.Color.LightGray
        Me.BtnImprimer.FlatAppearance.BorderSize = 0
        Me.BtnImprimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnImprimer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimer.ForeColor = System.Drawing.Color.Navy
        Me.BtnImprimer.Image = CType(resources.GetObject("BtnImprimer.Image"), System.Drawing.Image)
        Me.BtnImprimer.Location = New System.Drawing.Point(289, 251)
        Me.BtnImprimer.Name = "BtnImprimer"
        Me.BtnImprimer.Size = New System.Drawing.Size(166, 70)
        Me.BtnImprimer.TabIndex = 20
        Me.BtnImprimer.UseVisualStyleBackColor = False
        '
        'VentescompletesTableAdapter
        '
        Me.VentescompletesTableAdapter.ClearBeforeFill = True
        '
        'DetailCaisse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(743, 331)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnImprimer)
        Me.Controls.Add(Me.btnQuitter)
        Me.Controls.Add(Me.btnSupprimer)
        Me.Controls.Add(Me.Ventescompletes)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DetailCaisse"
        Me.Text = "Form1"
        CType(Me.Ventescompletes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VentescompletesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PointageDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PointageDataSet As WindowsApplication1.pointageDataSet
    Friend WithEvents VentescompletesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VentescompletesTableAdapter As WindowsApplication1.pointageDataSetTableAdapters.ventescompletesTableAdapter
    Friend WithEvents Ventescompletes As System.Windows.Forms.DataGridView
    Friend WithEvents btnSupprimer As System.Windows.Forms.Button
    Friend WithEvents btnQuitter As System.Windows.Forms.Button
    Friend WithEvents datevent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents codebarre As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents reference As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents taille As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents couleur As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents index As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents export As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents qte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PV_TTC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnImprimer As System.Windows.Forms.Button

End Class
