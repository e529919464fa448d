Partial Public Class Demmarage_Form

    ''' <summary>
    ''' WithEvents fields hook their Handles clauses when they are assigned, so the F_ click
    ''' handlers below only start working once InitializeMenu_F has created the items.
    ''' </summary>
    Friend WithEvents ToolStripSeparatorF1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents F_Recette As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F_Ordre_Fab As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F_Etat_Production As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F_Etat_Casse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents F_Rupture As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' The Stock menu's items for the forms that no other entry opens, added after the designer's
    ''' items.
    ''' </summary>
    Private Sub InitializeMenu_F()
        Me.ToolStripSeparatorF1 = New System.Windows.Forms.ToolStripSeparator()
        Me.F_Recette = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_Ordre_Fab = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_Etat_Production = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_Etat_Casse = New System.Windows.Forms.ToolStripMenuItem()
        Me.F_Rupture = New System.Windows.Forms.ToolStripMenuItem()
        ' One AddRange appends all six entries after the items already in Bon_production_Menue, so
        ' the separator comes first and divides them from the existing entries.
        Me.Bon_production_Menue.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparatorF1, Me.F_Recette, Me.F_Ordre_Fab, Me.F_Etat_Production, Me.F_Etat_Casse, Me.F_Rupture})
        '
        'ToolStripSeparatorF1
        '
        Me.ToolStripSeparatorF1.Name = "ToolStripSeparatorF1"
        ' The separator is 6 pixels high, and the items below it are each 309 by 24 pixels.
        Me.ToolStripSeparatorF1.Size = New System.Drawing.Size(306, 6)
        '
        'F_Recette
        '
        Me.F_Recette.Name = "F_Recette"
        Me.F_Recette.Size = New System.Drawing.Size(309, 24)
        ' Text is the caption shown in the menu. Name only identifies the item.
        Me.F_Recette.Text = "Recette Produit Fini"
        '
        'F_Ordre_Fab
        '
        Me.F_Ordre_Fab.Name = "F_Ordre_Fab"
        Me.F_Ordre_Fab.Size = New System.Drawing.Size(309, 24)
        Me.F_Ordre_Fab.Text = "Ordre de Fabrication"
        '
        'F_Etat_Production
        '
        Me.F_Etat_Production.Name = "F_Etat_Production"
        Me.F_Etat_Production.Size = New System.Drawing.Size(309, 24)
        Me.F_Etat_Production.Text = "Etat Périodique de la Production"
        '
        'F_Etat_Casse
        '
        Me.F_Etat_Casse.Name = "F_Etat_Casse"
        Me.F_Etat_Casse.Size = New System.Drawing.Size(309, 24)
        Me.F_Etat_Casse.Text = "Etat Périodique de la Casse"
        '
        'F_Rupture
        '
        Me.F_Rupture.Name = "F_Rupture"
        Me.F_Rupture.Size = New System.Drawing.Size(309, 24)
        Me.F_Rupture.Text = "Liste des produits en rupture"
    End Sub

    ''' <summary>
    ''' Runs at form load, so the extra entries exist before the user can open the Stock menu.
    ''' </summary>
    Private Sub Menu_F_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        InitializeMenu_F()
    End Sub

    ''' <summary>
    ''' E1 and the dashboard button bt9 both open the stock state.
    ''' </summary>
    Private Sub E1_Click(sender As Object, e As EventArgs) Handles E1.Click, bt9.Click
        Etat_de_Stock_Form.Show()
    End Sub

    Private Sub E2_Click(sender As Object, e As EventArgs) Handles E2.Click
        Inventaire_Demarrage_Form.Show()
    End Sub

    Private Sub E3_Click(sender As Object, e As EventArgs) Handles E3.Click
        FormFiche_de_Stock.Show()
    End Sub

    Private Sub ST11_Click(sender As Object, e As EventArgs) Handles ST11.Click
        Mouvements_de_Stock_Form.Show()
    End Sub

    Private Sub E4_Click(sender As Object, e As EventArgs) Handles E4.Click
        Bon_Production_Form.Show()
    End Sub

    Private Sub E5_Click(sender As Object, e As EventArgs) Handles E5.Click
        Bon_sortie_Form.Show()
    End Sub

    Private Sub BT_Click(sender As Object, e As EventArgs) Handles BT.Click
        Bon_Transfert_Form.Show()
    End Sub

    Private Sub ST8_Click(sender As Object, e As EventArgs) Handles ST8.Click
        Bon_de_Equart_Stock_Form.Show()
    End Sub

    Private Sub BAv_Click(sender As Object, e As EventArgs) Handles BAv.Click
        Bon_casse_Form.Show()
    End Sub

    ''' <summary>
    ''' Each of the five handlers from here on is reached only through an item built in
    ''' InitializeMenu_F.
    ''' </summary>
    Private Sub F_Recette_Click(sender As Object, e As EventArgs) Handles F_Recette.Click
        Recette_produit_Fini_Form.Show()
    End Sub

    Private Sub F_Ordre_Fab_Click(sender As Object, e As EventArgs) Handles F_Ordre_Fab.Click
        ordre_de_Fabrication_Form.Show()
    End Sub

    Private Sub F_Etat_Production_Click(sender As Object, e As EventArgs) Handles F_Etat_Production.Click
        Etat_de_la_Prodcution_Form.Show()
    End Sub

    Private Sub F_Etat_Casse_Click(sender As Object, e As EventArgs) Handles F_Etat_Casse.Click
        Etat_de_la_Casse_Form.Show()
    End Sub

    Private Sub F_Rupture_Click(sender As Object, e As EventArgs) Handles F_Rupture.Click
        liste_produits_rupture_Form.Show()
    End Sub

    ''' <summary>
    ''' Dashboard, products under their minimum stock: the line, its two signs and "consulter".
    ''' </summary>
    Private Sub prod_min_Click(sender As Object, e As EventArgs) Handles prod_min.Click, op3.Click, op4.Click, PictureBox6.Click
        liste_prod_infer_stock_min_Form.Show()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        ' ShowDialog blocks until the dialog is closed. Close then disposes the default instance,
        ' so the next click creates a fresh form.
        Stock_min_Form.ShowDialog()
        Stock_min_Form.Close()
    End Sub

    ''' <summary>
    ''' Dashboard, products over their maximum stock. No print of that list exists, so its
    ''' "Imprimer la liste" (PictureBox7) shows the list too.
    ''' </summary>
    Private Sub prod_max_Click(sender As Object, e As EventArgs) Handles prod_max.Click, op5.Click, op6.Click, PictureBox7.Click, PictureBox8.Click
        Liste_prod_sup_max_Form.Show()
    End Sub

End Class
