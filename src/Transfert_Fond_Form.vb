''' <summary>
''' Records transfers of funds between company cash boxes for the exercice held in
''' Demmarage_Form.ex, using the shared connection Demmarage_Form.con. On load, it fills the
''' exercice list, the cash boxes and the transfers of that exercice. The new, edit and delete
''' buttons first look up that exercice's row and refuse to act when its cloture flag is True. New
''' and edit enable the six input controls and the save button. Save validates, disables them again,
''' writes the changes through the table adapter and then reloads.
''' </summary>
Public Class Transfert_Fond_Form

    Private Sub Transfert_Fond_Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each adapter gets the shared connection before its Fill, since Fill runs its query on
        ' that connection.
        ExerciceTableAdapter.Connection = Demmarage_Form.con
        ExerciceTableAdapter.Fill(Renvora2017DataSet.Exercice)
        Caisses_entrepriseTableAdapter.Connection = Demmarage_Form.con
        Caisses_entrepriseTableAdapter.Fill(Renvora2017DataSet.caisses_entreprise)
        Transfer_FondTableAdapter.Connection = Demmarage_Form.con
        ' The extra argument filters the transfers by exercice, so the grid and the later reloads
        ' hold only the current exercice's rows.
        Transfer_FondTableAdapter.Fill(Tresorerie_DataSet.Transfer_Fond, Demmarage_Form.ex)
        Transfer_FondBindingSource.MoveLast()
    End Sub

    ''' <summary>
    ''' Like add and delete, editing checks whether the exercice is closed.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles modifier.Click
        Dim c As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = c
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
            Exit Sub
        End If
        c1.Enabled = True
        c2.Enabled = True
        c3.Enabled = True
        c4.Enabled = True
        c5.Enabled = True
        c6.Enabled = True
        ' In edit mode, only delete and save stay usable, so a second new or edit cannot start
        ' before saving.
        modifier.Enabled = False
        supprimer_btn.Enabled = True
        Nouveau_btn.Enabled = False
        enregistrer_btn.Enabled = True
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub Nouveau_btn_Click(sender As System.Object, e As System.EventArgs) Handles Nouveau_btn.Click
        Dim c As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = c
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        Else
            c1.Enabled = True
            c2.Enabled = True
            c3.Enabled = True
            c4.Enabled = True
            c5.Enabled = True
            c6.Enabled = True
            modifier.Enabled = False
            supprimer_btn.Enabled = False
            Nouveau_btn.Enabled = False
            enregistrer_btn.Enabled = True
            With Tresorerie_DataSet.Transfer_Fond
                ' These defaults are copied into the row that AddNew creates; the exercice and
                ' date come from Demmarage_Form, so the new row still matches the Fill filter
                ' after a reload.
                .montantColumn.DefaultValue = 0
                .caisse_destin_idColumn.DefaultValue = -1
                .caisse_source_idColumn.DefaultValue = -1
                .date_transColumn.DefaultValue = Demmarage_Form.dj
                .exColumn.DefaultValue = Demmarage_Form.ex
            End With
            Try
                Transfer_FondBindingSource.AddNew()
                ' Mono's AddNew leaves the position on the old row: the new row is the last one.
                Transfer_FondBindingSource.Position = Transfer_FondBindingSource.Count - 1
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            TabControl1.SelectedIndex = 1
            c2.Select()
        End If
    End Sub

    Private Sub enregistrer_btn_Click(sender As System.Object, e As System.EventArgs) Handles enregistrer_btn.Click
        ' Fill rebuilds the table and moves the current row, so the position is kept here and
        ' restored at the end; if the row count changes, it may land on a different row.
        Dim positionPrecedente As Integer = Transfer_FondBindingSource.Position
        ' These checks run before the controls are disabled, so the user can still correct the
        ' missing selection.
        If c3.SelectedIndex = -1 Then
            MsgBox("Attention ! Veuillez renseigner le champ <Caisse Source>")
            c3.Select()
            Exit Sub
        End If
        If c4.SelectedIndex = -1 Then
            MsgBox("Attention ! Veuillez renseigner le champ <Caisse Destination>")
            c4.Select()
            Exit Sub
        End If
        c1.Enabled = False
        c2.Enabled = False
        c3.Enabled = False
        c4.Enabled = False
        c5.Enabled = False
        c6.Enabled = False
        modifier.Enabled = True
        supprimer_btn.Enabled = False
        Nouveau_btn.Enabled = True
        enregistrer_btn.Enabled = False

        Try
            ' ValidateChildren pushes pending control values into the binding, EndEdit commits the
            ' row being edited, and Update sends all inserts, edits and deletions to the database.
            Me.ValidateChildren()
            Transfer_FondBindingSource.EndEdit()
            Transfer_FondTableAdapter.Update(Tresorerie_DataSet.Transfer_Fond)
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        ' This reload runs only if Update succeeded, so changes that were not saved are kept.
        Transfer_FondTableAdapter.Fill(Tresorerie_DataSet.Transfer_Fond, Demmarage_Form.ex)
        Transfer_FondBindingSource.Position = positionPrecedente
    End Sub

    Private Sub supprimer_btn_Click(sender As System.Object, e As System.EventArgs) Handles supprimer_btn.Click
        Dim c As Integer = ExerciceBindingSource.Find("ex", Demmarage_Form.ex)
        ExerciceBindingSource.Position = c
        If ExerciceBindingSource.Current("cloture") = True Then
            MsgBox("Opération n’est pas Autorisée ! Exercice Cloturer")
        Else
            ' Answering No leaves the row untouched; only Yes goes on to the removal.
            If MsgBox("voulez vous supprimer cet enregistrement ! ATTENTION", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
            Try
                ' RemoveCurrent only marks the row deleted in the dataset; the Update below sends
                ' the deletion. An error here is shown, but the save step still runs.
                Transfer_FondBindingSource.RemoveCurrent()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Try
                Me.ValidateChildren()
                Transfer_FondBindingSource.EndEdit()
                Transfer_FondTableAdapter.Update(Tresorerie_DataSet.Transfer_Fond)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The empty handler stops the grid from showing its default dialog for cell formatting or
    ''' parsing errors.
    ''' </summary>
    Private Sub Transfer_FondDataGridView_DataError(sender As System.Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Transfer_FondDataGridView.DataError
    End Sub

    Private Sub Transfer_FondDataGridView_DoubleClick(sender As Object, e As System.EventArgs) Handles Transfer_FondDataGridView.DoubleClick
        ' Opens the same tab that new and edit select.
        TabControl1.SelectedIndex = 1
    End Sub
End Class
