Public Class Inventaire_Retour_Ligne_Menu

    Private Sub Inventaire_Retour_Ligne_Menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        setControl(btnValider, 0, NatureControle.BTN, "valider")
        setControl(btnAnnuler, 0, NatureControle.BTN, "annuler")

        setControl(lblqte, 99002, NatureControle.TEXT_READ, "")
        setControl(lbladd, 99003, NatureControle.TEXT_READ, "")
        Me.Text = lit_libelle(99001)
        
        ' Tag is the row index in GridListeProduit; column 5 holds that line's quantity, shown as
        ' the starting count.
        setControl(txtqte, -1, NatureControle.TEXT, retourProduits.GridListeProduit.Rows(Me.Tag).Cells(5).Value)
        setControl(txtadd, -1, NatureControle.TEXT, "0")


        txtqte.Enabled = True
        txtadd.Enabled = True

        btnAnnuler.Enabled = True
        btnValider.Enabled = True

    End Sub

    Private Sub btnAnnuler_Click(sender As Object, e As EventArgs) Handles btnAnnuler.Click
        Me.Close()
    End Sub

    Private Sub btnValider_Click(sender As Object, e As EventArgs) Handles btnValider.Click
        ' Both totals move by the difference while the cell still holds the old value: old 5,
        ' count 5, added 2 gives 7, so each total rises by 2. A box that holds no whole number
        ' throws on the first line, before anything changes; as for a refused inventory name, the
        ' dialog stays open with the focus back in the box.
        Try
            retourProduits.txtQuantite.Text = retourProduits.txtQuantite.Text - retourProduits.GridListeProduit.Rows(Me.Tag).Cells(5).Value + (CInt(txtqte.Text) + CInt(txtadd.Text))
            retourProduits.txttotal.Text = retourProduits.txttotal.Text - retourProduits.GridListeProduit.Rows(Me.Tag).Cells(5).Value + (CInt(txtqte.Text) + CInt(txtadd.Text))
            retourProduits.GridListeProduit.Rows(Me.Tag).Cells(5).Value = CInt(txtqte.Text) + CInt(txtadd.Text)
            Me.Close()
        Catch ex As InvalidCastException
            txtadd.Focus()
        End Try

    End Sub


End Class
