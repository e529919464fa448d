' Manages the user form's access-rights checkboxes, which a single GerantCheckBox can switch on or
' off as a group. GerantCheckBox_CheckedChanged does the bulk work: it reads
' GerantCheckBox.Checked and forces every listed permission box to the same value, and
' TabControl1_TabIndexChanged repeats the same two lists. GerantCheckBox_Click runs after a user
' click, walks TabControl1 through pages 0 to 7 and back to 0, then flips GerantCheckBox away from
' its value and back. Each flip raises CheckedChanged again, so the lists are reapplied with every
' page having been shown once. A separate pair of handlers masks or reveals the password box and
' re-masks it whenever the binding source moves to another record.
Partial Public Class Utilisateur_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only closes the form; nothing here calls EndEdit or saves through UtilisateurBindingSource,
    ''' so pending edits are not committed by this path.
    ''' </summary>
    Private Sub cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Raised when TabControl1's TabIndex property changes, not when the selected page changes. The
    ''' body mirrors GerantCheckBox_CheckedChanged: the current GerantCheckBox value decides whether
    ''' every listed permission box is cleared or set.
    ''' </summary>
    Private Sub TabControl1_TabIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.TabIndexChanged

        ' Clear branch: every permission box is unchecked, so a form without the Gerant flag
        ' starts from no rights at all.
        If Not (GerantCheckBox.Checked) Then
            Bt1CheckBox.Checked = False
            Bt2CheckBox.Checked = False
            Bt3CheckBox.Checked = False
            Bt4CheckBox.Checked = False
            Bt5CheckBox.Checked = False
            Bt6CheckBox.Checked = False
            Bt7CheckBox.Checked = False
            Bt8CheckBox.Checked = False
            Bt9CheckBox.Checked = False
            Bt12CheckBox.Checked = False
            CheckBox7.Checked = False
            Tab_bordCheckBox.Checked = False

            F1CheckBox.Checked = False
            F2CheckBox.Checked = False
            F3CheckBox.Checked = False
            F4CheckBox.Checked = False
            f5CheckBox.Checked = False
            f6CheckBox.Checked = False

            A1CheckBox.Checked = False
            A2CheckBox.Checked = False
            A3CheckBox.Checked = False
            A4CheckBox.Checked = False
            A5CheckBox.Checked = False
            A6CheckBox.Checked = False


            V1CheckBox.Checked = False
            V2CheckBox.Checked = False
            V3CheckBox.Checked = False
            V4CheckBox.Checked = False
            V5CheckBox.Checked = False
            V6CheckBox.Checked = False
            V7CheckBox.Checked = False
            V8CheckBox.Checked = False
            V9CheckBox.Checked = False
            V10CheckBox.Checked = False
            V11CheckBox.Checked = False
            V12CheckBox.Checked = False
            E1CheckBox.Checked = False
            E2CheckBox.Checked = False
            E3CheckBox.Checked = False

            E5CheckBox.Checked = False
            E6CheckBox.Checked = False

            T1CheckBox.Checked = False
            T2CheckBox.Checked = False
            T3CheckBox.Checked = False
            T4CheckBox.Checked = False
            T5CheckBox.Checked = False
            T6CheckBox.Checked = False
            T7CheckBox.Checked = False
            T8CheckBox.Checked = False

            ST1CheckBox.Checked = False
            ST2CheckBox.Checked = False
            ST3CheckBox.Checked = False
            ST4CheckBox.Checked = False
            ST5CheckBox.Checked = False
            ST6CheckBox.Checked = False
            ST7CheckBox.Checked = False
            st8CheckBox.Checked = False
            st9checkbox.Checked = False
            st10checkbox.Checked = False
            st11checkbox.Checked = False

            D1CheckBox.Checked = False
            D3CheckBox.Checked = False
            D4CheckBox.Checked = False
            D5CheckBox.Checked = False
            D6CheckBox.Checked = False
            D7CheckBox.Checked = False
            D8CheckBox.Checked = False
            D9CheckBox.Checked = False
            D11CheckBox.Checked = False
            D12CheckBox.Checked = False
            D13CheckBox.Checked = False
            A7CheckBox.Checked = False
            ' st11checkbox, f7CheckBox and v14 appear twice in this list; a CheckBox raises
            ' CheckedChanged only when its value actually changes, so the second assignment has no
            ' effect.
            st11checkbox.Checked = False
            modifier_bonCheckBox.Checked = False
            Supprimer_BonCheckBox.Checked = False
            f7CheckBox.Checked = False
            v14.Checked = False
            CheckBox3.Checked = False
            CheckBox2.Checked = False
            A8.Checked = False
            f7CheckBox.Checked = False
            v14.Checked = False
            aaa.Checked = False
            bbb.Checked = False
            ccc.Checked = False

        ElseIf GerantCheckBox.Checked Then

            ' Set branch: Bt1CheckBox is not first here but is set further down among the ST
            ' boxes. The final state is the same, because each box only receives True.
            Bt2CheckBox.Checked = True
            Bt3CheckBox.Checked = True
            Bt4CheckBox.Checked = True
            Bt5CheckBox.Checked = True
            Bt6CheckBox.Checked = True
            Bt7CheckBox.Checked = True
            Bt8CheckBox.Checked = True
            Bt9CheckBox.Checked = True
            Bt12CheckBox.Checked = True
            CheckBox7.Checked = True
            Tab_bordCheckBox.Checked = True

            F1CheckBox.Checked = True
            F2CheckBox.Checked = True
            F3CheckBox.Checked = True
            F4CheckBox.Checked = True
            f5CheckBox.Checked = True
            f6CheckBox.Checked = True

            A1CheckBox.Checked = True
            A2CheckBox.Checked = True
            A3CheckBox.Checked = True
            A4CheckBox.Checked = True
            A5CheckBox.Checked = True
            A6CheckBox.Checked = True


            V1CheckBox.Checked = True
            V2CheckBox.Checked = True
            V3CheckBox.Checked = True
            V4CheckBox.Checked = True
            V5CheckBox.Checked = True
            V6CheckBox.Checked = True
            V7CheckBox.Checked = True
            V8CheckBox.Checked = True
            V9CheckBox.Checked = True
            V10CheckBox.Checked = True
            V11CheckBox.Checked = True
            V12CheckBox.Checked = True
            E1CheckBox.Checked = True
            E2CheckBox.Checked = True
            E3CheckBox.Checked = True

            E5CheckBox.Checked = True
            E6CheckBox.Checked = True

            T1CheckBox.Checked = True
            T2CheckBox.Checked = True
            T3CheckBox.Checked = True
            T4CheckBox.Checked = True
            T5CheckBox.Checked = True
            T6CheckBox.Checked = True
            T7CheckBox.Checked = True
            T8CheckBox.Checked = True

            ST1CheckBox.Checked = True
            ST2CheckBox.Checked = True
            ST3CheckBox.Checked = True
            Bt1CheckBox.Checked = True
            ST4CheckBox.Checked = True
            ST5CheckBox.Checked = True
            ST6CheckBox.Checked = True
            ST7CheckBox.Checked = True
            st8CheckBox.Checked = True
            st9checkbox.Checked = True
            st10checkbox.Checked = True
            st11checkbox.Checked = True

            D1CheckBox.Checked = True
            D3CheckBox.Checked = True
            D4CheckBox.Checked = True
            D5CheckBox.Checked = True
            D6CheckBox.Checked = True
            D7CheckBox.Checked = True
            D8CheckBox.Checked = True
            D9CheckBox.Checked = True
            D11CheckBox.Checked = True
            D12CheckBox.Checked = True
            D13CheckBox.Checked = True
            A7CheckBox.Checked = True
            st11checkbox.Checked = True
            modifier_bonCheckBox.Checked = True
            Supprimer_BonCheckBox.Checked = True
            f7CheckBox.Checked = True
            v14.Checked = True
            CheckBox3.Checked = True
            CheckBox2.Checked = True
            A8.Checked = True
            f7CheckBox.Checked = True
            v14.Checked = True
            A8.Checked = True
            aaa.Checked = True
            bbb.Checked = True
            ccc.Checked = True

        End If

    End Sub

    ''' <summary>
    ''' Central rule of the form: GerantCheckBox acts as a master switch. Any change to it, whether
    ''' from a user click or from code such as the toggles in GerantCheckBox_Click, rewrites every
    ''' permission box below to match it. Each assignment that changes a box's value can raise that
    ''' box's own CheckedChanged, if one is wired.
    ''' </summary>
    Private Sub GerantCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles GerantCheckBox.CheckedChanged

        ' Unchecking Gerant clears every right, including the Tab_bord box, which is cleared twice
        ' in this list. Individual boxes can still be rechecked by hand afterwards, because
        ' nothing re-enforces the rule until Gerant changes again.
        If Not (GerantCheckBox.Checked) Then
            Bt1CheckBox.Checked = False
            Bt2CheckBox.Checked = False
            Bt3CheckBox.Checked = False
            Bt4CheckBox.Checked = False
            Bt5CheckBox.Checked = False
            Bt6CheckBox.Checked = False
            Bt7CheckBox.Checked = False
            Bt8CheckBox.Checked = False
            Bt9CheckBox.Checked = False
            Bt12CheckBox.Checked = False
            CheckBox7.Checked = False
            Tab_bordCheckBox.Checked = False

            F1CheckBox.Checked = False
            F2CheckBox.Checked = False
            F3CheckBox.Checked = False
            F4CheckBox.Checked = False
            f5CheckBox.Checked = False
            f6CheckBox.Checked = False

            A1CheckBox.Checked = False
            A2CheckBox.Checked = False
            A3CheckBox.Checked = False
            A4CheckBox.Checked = False
            A5CheckBox.Checked = False
            A6CheckBox.Checked = False


            V1CheckBox.Checked = False
            V2CheckBox.Checked = False
            V3CheckBox.Checked = False
            V4CheckBox.Checked = False
            V5CheckBox.Checked = False
            V6CheckBox.Checked = False
            V7CheckBox.Checked = False
            V8CheckBox.Checked = False
            V9CheckBox.Checked = False
            V10CheckBox.Checked = False
            V11CheckBox.Checked = False
            V12CheckBox.Checked = False
            E1CheckBox.Checked = False
            E2CheckBox.Checked = False
            E3CheckBox.Checked = False

            E5CheckBox.Checked = False
            E6CheckBox.Checked = False

            T1CheckBox.Checked = False
            T2CheckBox.Checked = False
            T3CheckBox.Checked = False
            T4CheckBox.Checked = False
            T5CheckBox.Checked = False
            T6CheckBox.Checked = False
            T7CheckBox.Checked = False
            T8CheckBox.Checked = False

            ST1CheckBox.Checked = False
            ST2CheckBox.Checked = False
            ST3CheckBox.Checked = False
            ST4CheckBox.Checked = False
            ST5CheckBox.Checked = False
            ST6CheckBox.Checked = False
            ST7CheckBox.Checked = False
            st8CheckBox.Checked = False
            st9checkbox.Checked = False
            st10checkbox.Checked = False
            st11checkbox.Checked = False

            D1CheckBox.Checked = False
            D3CheckBox.Checked = False
            D4CheckBox.Checked = False
            D5CheckBox.Checked = False
            D6CheckBox.Checked = False
            D7CheckBox.Checked = False
            D8CheckBox.Checked = False
            D9CheckBox.Checked = False
            D11CheckBox.Checked = False
            D12CheckBox.Checked = False
            D13CheckBox.Checked = False
            A7CheckBox.Checked = False
            st11checkbox.Checked = False
            modifier_bonCheckBox.Checked = False
            Supprimer_BonCheckBox.Checked = False
            f7CheckBox.Checked = False
            v14.Checked = False
            CheckBox3.Checked = False
            CheckBox2.Checked = False
            A8.Checked = False
            f7CheckBox.Checked = False
            v14.Checked = False
            Tab_bordCheckBox.Checked = False
            aaa.Checked = False
            bbb.Checked = False
            ccc.Checked = False

        ElseIf GerantCheckBox.Checked Then

            ' Checking Gerant grants every right; the A8, f7CheckBox and v14 repeats below are
            ' harmless for the same reason as in the clear branch.
            Bt2CheckBox.Checked = True
            Bt3CheckBox.Checked = True
            Bt4CheckBox.Checked = True
            Bt5CheckBox.Checked = True
            Bt6CheckBox.Checked = True
            Bt7CheckBox.Checked = True
            Bt8CheckBox.Checked = True
            Bt9CheckBox.Checked = True
            Bt12CheckBox.Checked = True
            CheckBox7.Checked = True
            Tab_bordCheckBox.Checked = True

            F1CheckBox.Checked = True
            F2CheckBox.Checked = True
            F3CheckBox.Checked = True
            F4CheckBox.Checked = True
            f5CheckBox.Checked = True
            f6CheckBox.Checked = True

            A1CheckBox.Checked = True
            A2CheckBox.Checked = True
            A3CheckBox.Checked = True
            A4CheckBox.Checked = True
            A5CheckBox.Checked = True
            A6CheckBox.Checked = True


            V1CheckBox.Checked = True
            V2CheckBox.Checked = True
            V3CheckBox.Checked = True
            V4CheckBox.Checked = True
            V5CheckBox.Checked = True
            V6CheckBox.Checked = True
            V7CheckBox.Checked = True
            V8CheckBox.Checked = True
            V9CheckBox.Checked = True
            V10CheckBox.Checked = True
            V11CheckBox.Checked = True
            V12CheckBox.Checked = True
            E1CheckBox.Checked = True
            E2CheckBox.Checked = True
            E3CheckBox.Checked = True

            E5CheckBox.Checked = True
            E6CheckBox.Checked = True

            T1CheckBox.Checked = True
            T2CheckBox.Checked = True
            T3CheckBox.Checked = True
            T4CheckBox.Checked = True
            T5CheckBox.Checked = True
            T6CheckBox.Checked = True
            T7CheckBox.Checked = True
            T8CheckBox.Checked = True

            ST1CheckBox.Checked = True
            ST2CheckBox.Checked = True
            ST3CheckBox.Checked = True
            Bt1CheckBox.Checked = True
            ST4CheckBox.Checked = True
            ST5CheckBox.Checked = True
            ST6CheckBox.Checked = True
            ST7CheckBox.Checked = True
            st8CheckBox.Checked = True
            st9checkbox.Checked = True
            st10checkbox.Checked = True
            st11checkbox.Checked = True

            D1CheckBox.Checked = True
            D3CheckBox.Checked = True
            D4CheckBox.Checked = True
            D5CheckBox.Checked = True
            D6CheckBox.Checked = True
            D7CheckBox.Checked = True
            D8CheckBox.Checked = True
            D9CheckBox.Checked = True
            D11CheckBox.Checked = True
            D12CheckBox.Checked = True
            D13CheckBox.Checked = True
            A7CheckBox.Checked = True
            st11checkbox.Checked = True
            modifier_bonCheckBox.Checked = True
            Supprimer_BonCheckBox.Checked = True
            f7CheckBox.Checked = True
            v14.Checked = True
            CheckBox3.Checked = True
            CheckBox2.Checked = True
            A8.Checked = True
            f7CheckBox.Checked = True
            v14.Checked = True
            A8.Checked = True
            aaa.Checked = True
            bbb.Checked = True
            ccc.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' The checkbox reveals the password: Checked = True turns off system masking on MpTextBox, and
    ''' unchecked masks it again.
    ''' </summary>
    Private Sub aff_mp_CheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles aff_mp_CheckBox.CheckedChanged
        If Me.aff_mp_CheckBox.Checked = True Then
            Me.MpTextBox.UseSystemPasswordChar = False
        Else
            Me.MpTextBox.UseSystemPasswordChar = True
        End If
    End Sub

    ''' <summary>
    ''' Moving to another record unchecks the reveal box, which through
    ''' aff_mp_CheckBox_CheckedChanged masks MpTextBox again, so a revealed password does not stay
    ''' visible for the next user. If the box was already unchecked, no CheckedChanged is raised and
    ''' the mask is left as it is.
    ''' </summary>
    Private Sub UtilisateurBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles UtilisateurBindingSource.PositionChanged
        Me.aff_mp_CheckBox.Checked = False
    End Sub

    ''' <summary>
    ''' For a clicked CheckBox, CheckedChanged has already run with the new value before Click is
    ''' raised. The branch therefore follows the value the user just chose, and this handler
    ''' reapplies it after showing each tab page.
    ''' </summary>
    Private Sub GerantCheckBox_Click(sender As System.Object, e As System.EventArgs) Handles GerantCheckBox.Click

        If GerantCheckBox.Checked = True Then

            Try

                ' Each SelectedIndex assignment shows one page of TabControl1 in turn, ending back
                ' on page 0. An index past the last page throws ArgumentOutOfRangeException. Here
                ' the Catch swallows it and skips the remaining steps, including the Gerant toggle
                ' below.
                Me.TabControl1.SelectedIndex = 0
                Me.TabControl1.SelectedIndex = 1
                Me.TabControl1.SelectedIndex = 2
                Me.TabControl1.SelectedIndex = 3
                Me.TabControl1.SelectedIndex = 4
                Me.TabControl1.SelectedIndex = 5
                Me.TabControl1.SelectedIndex = 6
                Me.TabControl1.SelectedIndex = 7
                Me.TabControl1.SelectedIndex = 0
                ' Worked trace after the user checks Gerant: CheckedChanged has already set all
                ' boxes. Setting False raises CheckedChanged, which clears them; setting True
                ' raises it again, which sets them. The end state is Gerant True with every listed
                ' box checked. The order matters: reversing these two lines would leave Gerant and
                ' all boxes unchecked.
                GerantCheckBox.Checked = False
                GerantCheckBox.Checked = True

            Catch ex As Exception

            End Try

        Else


            ' Same page walk as the checked branch but without a Try block. An exception from
            ' SelectedIndex here propagates out of the Click handler, and the toggle below does
            ' not run.
            Me.TabControl1.SelectedIndex = 0
            Me.TabControl1.SelectedIndex = 1
            Me.TabControl1.SelectedIndex = 2
            Me.TabControl1.SelectedIndex = 3
            Me.TabControl1.SelectedIndex = 4
            Me.TabControl1.SelectedIndex = 5
            Me.TabControl1.SelectedIndex = 6
            Me.TabControl1.SelectedIndex = 7
            Me.TabControl1.SelectedIndex = 0
            ' Mirror of the checked case: True raises CheckedChanged and sets all boxes, then
            ' False raises it again and clears them. The net result is Gerant unchecked and no
            ' rights. The order of the two assignments is what decides that outcome.
            GerantCheckBox.Checked = True
            GerantCheckBox.Checked = False

        End If


    End Sub

End Class
