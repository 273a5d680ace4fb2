' Partial form class that drives the form's pop-up pick lists, city and state selectors, and a few
' input checks. Focusing certain text boxes shows and focuses a hidden combo box, whose selection
' is copied back into that text box; the combo hides again on LostFocus or when PictureBox1 is
' clicked. Choosing the "other" entry in a city or state combo opens the shared Add_city or
' Add_state dialog modally. When focus returns to a combo after that dialog closed with OK, the
' handler refills the bound table, selects the highest ID and sets the dialog's DialogResult to
' Abort so the result is used once. Because every city combo shares Add_city and every state combo
' shares Add_state, whichever combo of that kind gets focus first after an OK takes the new
' record.
Partial Public Class PKNP
    Inherits System.Windows.Forms.Form

    Private Sub CmBRodStav2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmBRodStav2.SelectedIndexChanged
        ' SelectedValue is an Object, so this assignment relies on implicit late-bound conversion
        ' to String.
        TxtRodStav2.Text = CmBRodStav2.SelectedValue
    End Sub

    Private Sub TxtDruhCinnosti4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDruhCinnosti4.GotFocus
        ' Showing the combo and then calling Select moves focus off the text box into the combo,
        ' so the value is picked from the list rather than typed.
        CmbDCinnosti4.Visible = True
        CmbDCinnosti4.Select()
    End Sub

    Private Sub TxtPohlavi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPohlavi.GotFocus
        CmbPohlavi2.Visible = True
        CmbPohlavi2.Select()
    End Sub

    Private Sub CmbDCinnosti4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbDCinnosti4.LostFocus
        ' Hides the pick list as soon as it loses focus; reopening it takes another focus on
        ' TxtDruhCinnosti4.
        CmbDCinnosti4.Visible = False
    End Sub

    Private Sub CmbDCinnosti4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbDCinnosti4.SelectedIndexChanged
        TxtDruhCinnosti4.Text = CmbDCinnosti4.SelectedValue
        ' Picking "Z" forces days and hours to 1 and income to 0. NumericUpDown throws
        ' ArgumentOutOfRangeException if a value lies outside its Minimum and Maximum, so 1 and 0
        ' must stay inside each control's range.
        If CmbDCinnosti4.SelectedValue = "Z" Then
            NudDays.Value = 1
            NudHours.Value = 1
            NudPrijem.Value = 0
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Clicking PictureBox1 hides these three pop-up combos together. CmbDruhDuchodu5 is not in
        ' this list; in this file it is hidden by its own LostFocus handler.
        CmbDCinnosti4.Visible = False
        CmbPohlavi2.Visible = False
        CmBRodStav2.Visible = False
    End Sub

    Private Sub CmbDruhDuchodu5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbDruhDuchodu5.LostFocus
        CmbDruhDuchodu5.Visible = False
    End Sub

    Private Sub CmbDruhDuchodu5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbDruhDuchodu5.SelectedIndexChanged
        TxtDruhDuchodu.Text = CmbDruhDuchodu5.SelectedValue
        ' Only the first list entry (index 0) disables the date picker. Every other index enables
        ' it, including -1 when nothing is selected.
        If CmbDruhDuchodu5.SelectedIndex = 0 Then
            DtpDuchod.Enabled = False
        Else
            DtpDuchod.Enabled = True
        End If
    End Sub

    Private Sub TxtDruhDuchodu_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtDruhDuchodu.GotFocus
        CmbDruhDuchodu5.Visible = True
        CmbDruhDuchodu5.Select()
    End Sub

    'zobraza rodne cislo
    Private Sub TxtRC1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRC1.GotFocus
        ' Closing the modal dialog hands focus back to TxtRC1 and raises GotFocus again. An OK or
        ' Cancel result marks that returning focus: it is reset to Abort and the dialog is not
        ' reopened, so the next real focus shows it again. Any other result, such as Abort or
        ' None, opens the dialog.
        If Rodne_cislo.DialogResult = Windows.Forms.DialogResult.OK Then
            Rodne_cislo.DialogResult = Windows.Forms.DialogResult.Abort
        ElseIf Rodne_cislo.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Rodne_cislo.DialogResult = Windows.Forms.DialogResult.Abort
        Else
            Rodne_cislo.ShowDialog()
        End If
    End Sub

#Region "Pridavanie miest a statov"
    Private Sub CmbMesto_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbMesto.GotFocus
        ' Add_city keeps the result of its last close, so it is reset once handled and this runs
        ' only on the first focus after an OK. The newest city is taken to be the one with the
        ' highest UID, and that value must be present in the refilled Cities table for the
        ' selection to take.
        If Add_city.DialogResult = DialogResult.OK Then
            CitiesTableAdapter.Fill(BradeDex.Cities)
            ' This is the only city handler that closes the adapter's connection after the fill.
            CitiesTableAdapter.Connection.Close()
            Dim ID As Integer = SQLQueries.SelectMaxUID_TCity(db)
            CmbMesto.SelectedValue = ID
            Add_city.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbMesto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMesto.SelectedIndexChanged
        ' Choosing the "other" city opens Add_city modally. The combo stays on "other" until
        ' CmbMesto_GotFocus replaces it with the new city's ID, and it stays there if the dialog
        ' ends without OK.
        If CmbMesto.SelectedValue = UID_City_other Then
            Add_city.ShowDialog()
        Else
            ' For a real city, the postal code is looked up by the city's ID. Only the first row
            ' is used, and if there are no rows TxtPSC2 keeps its previous text.
            Dim PSC As System.Linq.IQueryable(Of System.Nullable(Of Integer)) = SQLQueries.SelectZippCode2(db, CmbMesto.SelectedValue)
            If PSC.ToArray.Count <> 0 Then
                TxtPSC2.Text = PSC.ToArray(0)
            End If
        End If
    End Sub

    Private Sub CmbMesto2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbMesto2.GotFocus
        ' Same one-shot pattern as CmbMesto_GotFocus, applied to the second city combo.
        If Add_city.DialogResult = DialogResult.OK Then
            CitiesTableAdapter.Fill(BradeDex.Cities)
            Dim ID As Integer = SQLQueries.SelectMaxUID_TCity(db)
            CmbMesto2.SelectedValue = ID
            Add_city.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbMesto2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMesto2.SelectedIndexChanged
        ' This handler writes the postal code into TxtPSC3; otherwise it matches
        ' CmbMesto_SelectedIndexChanged.
        If CmbMesto2.SelectedValue = UID_City_other Then
            Add_city.ShowDialog()
        Else
            Dim PSC As System.Linq.IQueryable(Of System.Nullable(Of Integer)) = SQLQueries.SelectZippCode2(db, CmbMesto2.SelectedValue)
            If PSC.ToArray.Count <> 0 Then
                TxtPSC3.Text = PSC.ToArray(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Third city combo, same refill-and-select-newest pattern using the shared Add_city result.
    ''' </summary>
    Private Sub CmbMesto3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbMesto3.GotFocus
        If Add_city.DialogResult = DialogResult.OK Then
            CitiesTableAdapter.Fill(BradeDex.Cities)
            Dim ID As Integer = SQLQueries.SelectMaxUID_TCity(db)
            CmbMesto3.SelectedValue = ID
            Add_city.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbMesto3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMesto3.SelectedIndexChanged
        ' This handler writes the postal code into TxtPSC4.
        If CmbMesto3.SelectedValue = UID_City_other Then
            Add_city.ShowDialog()
        Else
            Dim PSC As System.Linq.IQueryable(Of System.Nullable(Of Integer)) = SQLQueries.SelectZippCode2(db, CmbMesto3.SelectedValue)
            If PSC.ToArray.Count <> 0 Then
                TxtPSC4.Text = PSC.ToArray(0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fourth city combo, same pattern. It competes with the other city combos for the same
    ''' Add_city result.
    ''' </summary>
    Private Sub CmbMesto4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbMesto4.GotFocus
        If Add_city.DialogResult = DialogResult.OK Then
            CitiesTableAdapter.Fill(BradeDex.Cities)
            Dim ID As Integer = SQLQueries.SelectMaxUID_TCity(db)
            CmbMesto4.SelectedValue = ID
            Add_city.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbMesto4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMesto4.SelectedIndexChanged
        ' This handler writes the postal code into TxtPSC5.
        If CmbMesto4.SelectedValue = UID_City_other Then
            Add_city.ShowDialog()
        Else
            Dim PSC As System.Linq.IQueryable(Of System.Nullable(Of Integer)) = SQLQueries.SelectZippCode2(db, CmbMesto4.SelectedValue)
            If PSC.ToArray.Count <> 0 Then
                TxtPSC5.Text = PSC.ToArray(0)
            End If
        End If
    End Sub

    Private Sub CmbStat2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbStat2.GotFocus
        ' State combos follow the city pattern: refill States, take the maximum ID from
        ' ID_StateMaxTStates and select it. That ID must exist in the refilled table for the
        ' selection to take.
        If Add_state.DialogResult = DialogResult.OK Then
            StatesTableAdapter.Fill(BradeDex.States)
            Dim nID As Integer = SQLQueries.ID_StateMaxTStates(db)
            CmbStat2.SelectedValue = nID
            Add_state.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbStat2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbStat2.SelectedIndexChanged
        ' Only the "other" state needs action. There is no postal code for states, so other
        ' selections are left as they are.
        If CmbStat2.SelectedValue = UID_State_other Then
            Add_state.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same one-shot state refresh for CmbStat3, sharing the Add_state result.
    ''' </summary>
    Private Sub CmbStat3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbStat3.GotFocus
        If Add_state.DialogResult = DialogResult.OK Then
            StatesTableAdapter.Fill(BradeDex.States)
            Dim nID As Integer = SQLQueries.ID_StateMaxTStates(db)
            CmbStat3.SelectedValue = nID
            Add_state.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbStat3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbStat3.SelectedIndexChanged
        If CmbStat3.SelectedValue = UID_State_other Then
            Add_state.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same one-shot state refresh for CmbStat4.
    ''' </summary>
    Private Sub CmbStat4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbStat4.GotFocus
        If Add_state.DialogResult = DialogResult.OK Then
            StatesTableAdapter.Fill(BradeDex.States)
            Dim nID As Integer = SQLQueries.ID_StateMaxTStates(db)
            CmbStat4.SelectedValue = nID
            Add_state.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbStat4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbStat4.SelectedIndexChanged
        If CmbStat4.SelectedValue = UID_State_other Then
            Add_state.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same one-shot state refresh for CmbStat6.
    ''' </summary>
    Private Sub CmbStat6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbStat6.GotFocus
        If Add_state.DialogResult = DialogResult.OK Then
            StatesTableAdapter.Fill(BradeDex.States)
            Dim nID As Integer = SQLQueries.ID_StateMaxTStates(db)
            CmbStat6.SelectedValue = nID
            Add_state.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbStat6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbStat6.SelectedIndexChanged
        If CmbStat6.SelectedValue = UID_State_other Then
            Add_state.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same one-shot state refresh for CmbStatIC4.
    ''' </summary>
    Private Sub CmbStatIC4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbStatIC4.GotFocus
        If Add_state.DialogResult = DialogResult.OK Then
            StatesTableAdapter.Fill(BradeDex.States)
            Dim nID As Integer = SQLQueries.ID_StateMaxTStates(db)
            CmbStatIC4.SelectedValue = nID
            Add_state.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbStatIC4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbStatIC4.SelectedIndexChanged
        If CmbStatIC4.SelectedValue = UID_State_other Then
            Add_state.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same one-shot state refresh for CmbStatObcan.
    ''' </summary>
    Private Sub CmbStatObcan_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbStatObcan.GotFocus
        If Add_state.DialogResult = DialogResult.OK Then
            StatesTableAdapter.Fill(BradeDex.States)
            Dim nID As Integer = SQLQueries.ID_StateMaxTStates(db)
            CmbStatObcan.SelectedValue = nID
            Add_state.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub

    Private Sub CmbStatObcan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbStatObcan.SelectedIndexChanged
        ' Selecting "other" here also opens the shared Add_state dialog. Its OK result goes to
        ' whichever state combo is focused first afterwards.
        If CmbStatObcan.SelectedValue = UID_State_other Then
            Add_state.ShowDialog()
        End If
    End Sub

#End Region

#Region "Kontrolky"
    Private Sub TxtIC4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtIC4.LostFocus
        ' The field is validated only when it loses focus, so text typed into it is not checked
        ' until the user tries to leave.
        Dim IC_ok As Boolean = functions.kontrola_IC(TxtIC4.Text)
        If Not IC_ok Then
            ' A rejected value is cleared and focus is pulled back to the box. Whether the user
            ' can then leave with the field empty depends on what kontrola_IC returns for that
            ' text.
            TxtIC4.Text = Nothing
            TxtIC4.Focus()
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' DateTimePicker3 is enabled exactly while RadioButton4 is checked. Unchecking it, for
        ' example by choosing another radio button in the same group, disables the picker again.
        If RadioButton4.Checked Then
            DateTimePicker3.Enabled = True
        Else
            DateTimePicker3.Enabled = False
        End If
    End Sub
#End Region

End Class
