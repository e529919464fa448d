''' <summary>
''' Manages cash-box movements for the current fiscal year. On load it fills the year list, the
''' cash-box list and that year's movements over the shared connection Demmarage_Form.con, then
''' shows the last movement. New, edit and delete first find the current year in
''' ExerciceBindingSource and stop with a message when its cloture flag is True. New and edit unlock
''' the fields c1 to c5 and open the second tab. Save needs a source cash box, locks the fields
''' again, sends the changes through the table adapter and reloads the year, so the buttons lead
''' from new or edit to save.
''' </summary>
Public Class mvt_caisse_Form
   
    Private Sub mvt_caisse_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExerciceTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Fill(Me.Renvora2017DataSet.Exercice)
        ' The lists come first: under Mono a combo shows the row's value only if its list was
        ' filled before the row.
        Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Caisses_entrepriseTableAdapter.Fill(Me.Renvora2017DataSet.caisses_entreprise)
        Mouvements_de_caisseTableAdapter.Connection = Demmarage_Form.con
        ' Fill takes the current year Demmarage_Form.ex as a parameter, so only that year's
        ' movements are loaded.
        Mouvements_de_caisseTableAdapter.Fill(Me.Tresorerie_DataSet.Mouvements_de_caisse, Demmarage_Form.ex)
        ' MoveLast selects the newest loaded row; on an empty table there is no current row.
        Mouvements_de_caisseBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' An empty handler swallows grid data errors, so the grid shows no default error dialog.
    ''' </summary>
    Private Sub Mouvements_de_caisseDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles Mouvements_de_caisseDataGridView.DataError

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles modifier.Click
        ' Find gives the index of the row whose ex equals the current year; setting Position makes
        ' Current that year's row, so cloture is read from it.
        Dim n = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = n
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        c1.Enabled = True
        c2.Enabled = True
        c3.Enabled = True
        c4.Enabled = True
        c5.Enabled = True
        ' Editing leaves delete on but turns new off, so only save brings back the idle button
        ' state.
        modifier.Enabled = False
        supprimer_btn.Enabled = True
        Nouveau_btn.Enabled = False
        enregistrer_btn.Enabled = True
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Nouveau_btn_Click(sender As Object, e As EventArgs) Handles Nouveau_btn.Click
        Dim n = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = n
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        Else
            c1.Enabled = True
            c2.Enabled = True
            c3.Enabled = True
            c4.Enabled = True
            c5.Enabled = True
            modifier.Enabled = False
            ' Unlike editing, a new row can't be deleted before it is saved.
            supprimer_btn.Enabled = False
            Nouveau_btn.Enabled = False
            enregistrer_btn.Enabled = True
            TabControl1.SelectedIndex = 1
            With Tresorerie_DataSet.Mouvements_de_caisse
                ' These column defaults fill the row AddNew creates: today's date, amount 0, no
                ' deposit or withdrawal flag, and the current year, so the reload after saving
                ' still finds the row.
                .date_caisseColumn.DefaultValue = Date.Today
                .montant_caisseColumn.DefaultValue = 0
                .observationColumn.DefaultValue = ""
                .depotColumn.DefaultValue = False
                .retraitColumn.DefaultValue = False
                .exColumn.DefaultValue = Demmarage_Form.ex
            End With
            Try
                Mouvements_de_caisseBindingSource.AddNew()
                ' Mono's AddNew leaves the position on the old row: the new row is the last one.
                Mouvements_de_caisseBindingSource.Position = Mouvements_de_caisseBindingSource.Count - 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub enregistrer_btn_Click(sender As Object, e As EventArgs) Handles enregistrer_btn.Click
        ' The position is kept here so the same index can be selected after the reload.
        Dim n = Mouvements_de_caisseBindingSource.Position
        ' c4 is the source cash box; with no selection the fields stay unlocked and focus goes to
        ' it.
        If c4.SelectedIndex = -1 Then
            MsgBox("Attention ! Veuillez renseigner le champ <Caisse Source>")
            c4.Select()
        Else
            ' The fields are locked before saving, so a failed Update shows its message but leaves
            ' the buttons idle.
            c1.Enabled = False
            c2.Enabled = False
            c3.Enabled = False
            c4.Enabled = False
            c5.Enabled = False
            modifier.Enabled = True
            supprimer_btn.Enabled = False
            Nouveau_btn.Enabled = True
            enregistrer_btn.Enabled = False
            Try
                ' ValidateChildren and EndEdit push pending edits from the bound controls into the
                ' row before Update writes the table.
                Me.ValidateChildren()
                Me.Mouvements_de_caisseBindingSource.EndEdit()
                Me.Mouvements_de_caisseTableAdapter.Update(Me.Tresorerie_DataSet.Mouvements_de_caisse)
                ' Runs only when Update succeeds. ClearBeforeFill empties the table first, and position n
                ' is restored by index, not by row key.
                Me.Mouvements_de_caisseTableAdapter.Fill(Me.Tresorerie_DataSet.Mouvements_de_caisse, Demmarage_Form.ex)
                Mouvements_de_caisseBindingSource.Position = n
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub supprimer_btn_Click(sender As Object, e As EventArgs) Handles supprimer_btn.Click
        Dim n = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = n
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        Else
            If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
            Try
                ' RemoveCurrent changes only the dataset; the Update below sends the delete to the
                ' database.
                Me.Mouvements_de_caisseBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' This block runs even when the removal failed, and any error is shown separately.
            Try
                Me.ValidateChildren()
                Me.Mouvements_de_caisseBindingSource.EndEdit()
                Me.Mouvements_de_caisseTableAdapter.Update(Me.Tresorerie_DataSet.Mouvements_de_caisse)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Mouvements_de_caisseDataGridView_DoubleClick(sender As Object, e As EventArgs) Handles Mouvements_de_caisseDataGridView.DoubleClick
        ' Double-clicking only opens the detail tab; the fields stay locked until new or edit is
        ' used.
        TabControl1.SelectedIndex = 1
    End Sub
End Class
