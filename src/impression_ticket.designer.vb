<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class impression_ticket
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
        Me.visu_ticket = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.SuspendLayout()
        '
        'visu_ticket
        '
        Me.visu_ticket.ActiveViewIndex = -1
        Me.visu_ticket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.visu_ticket.Dock = System.Windows.Forms.DockStyle.Fill
        Me.visu_ticket.Location = New System.Drawing.Point(0, 0)
        Me.visu_ticket.Name = "visu_ticket"
        Me.visu_ticket.SelectionFormula = ""
        Me.visu_ticket.Size = New System.Drawing.Size(530, 266)
        Me.visu_ticket.TabIndex = 0
        Me.visu_ticket.ViewTimeSelectionFormula = ""
        '
        'impression_ticket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 266)
        Me.Controls.Add(Me.visu_ticket)
        Me.Name = "impression_ticket"
        Me.Text = "impression_ticket"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents visu_ticket As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
