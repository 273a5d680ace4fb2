' Fills the BradeDex tables through their table adapters, reads the first city and state UIDs into
' UID_City_other and UID_State_other, then aligns each listed combo with its binding source's
' current row. The other handlers hide the sex and marital-status combos when they lose focus,
' show the marital-status combo when its text box takes focus, and copy the chosen sex value into
' TxtPohlavi.
Partial Public Class PKNP
    Inherits System.Windows.Forms.Form

  Private Sub PKNP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Cursor.Current = Cursors.WaitCursor

    ' The tables are filled before the combo loop so each combo's position refers to loaded rows.
    Me.EmployersTableAdapter.Fill(Me.BradeDex.Employers)
    Me.InsuranceCompanyTableAdapter.Fill(Me.BradeDex.InsuranceCompany)
    Me.EmployesTableAdapter.Fill(Me.BradeDex.Employes)
    Me.EmployesTableAdapter.Fill(Me.BradeDex.Employes)
    Me.EmployesTableAdapter.Fill(Me.BradeDex.Employes)
    Me.OSSZTableAdapter.Fill(Me.BradeDex.OSSZ)
    Me.IncomeTypeTableAdapter.Fill(Me.BradeDex.IncomeType)
    Me.ActivityTypeTableAdapter.Fill(Me.BradeDex.ActivityType)
    Me.SexTableAdapter.Fill(Me.BradeDex.Sex)
    Me.MaritalStatussTableAdapter.Fill(Me.BradeDex.MaritalStatuss)
    Me.StatesTableAdapter.Fill(Me.BradeDex.States)
    Me.CitiesTableAdapter.Fill(Me.BradeDex.Cities)

    Dim SelCityUID_jine = SQLQueries.SelectCityUID_jine(db)
    Dim city_arr1 = SelCityUID_jine.ToList()
    ' Takes the first city UID; an empty result throws here and stops the rest of the load.
    UID_City_other = SelCityUID_jine.ToList()(0)

    Dim SelStateUID_jine = SQLQueries.SelectStatesUID_jine(db)
    ' Takes the first state UID; an empty result throws here as well.
    UID_State_other = SelStateUID_jine.ToArray()(0)

    ' Under Mono a combo does not take its list's current row when the list is filled, so each
    ' shown list takes it here, as under .NET: the places first, then the records that set them.
    For Each combo As ComboBox In {CmbMesto, CmbMesto2, CmbMesto3, CmbMesto4, CmbMNarozeni, CmbStat2, CmbStat3, CmbStat4, CmbStat6, CmbStatIC4, CmbStatObcan, CmbOssz, CmbPojistovna, CmbZamestnavatel, CmbEmploye}
      ' Each combo's DataSource must be a BindingSource, or this cast throws.
      combo.SelectedIndex = CType(combo.DataSource, BindingSource).Position
    Next

    Cursor.Current = Cursors.Default
  End Sub

  Private Sub CmbPohlavi2_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPohlavi2.LostFocus
    CmbPohlavi2.Visible = False
  End Sub

  Private Sub CmbPohlavi2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPohlavi2.SelectedIndexChanged
    ' SelectedValue is an Object that is converted implicitly to the text box's string.
    TxtPohlavi.Text = CmbPohlavi2.SelectedValue
  End Sub

  Private Sub TxtRodStav2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRodStav2.GotFocus
    CmBRodStav2.Visible = True
    CmBRodStav2.Select()
  End Sub

  Private Sub CmBRodStav2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmBRodStav2.LostFocus
    CmBRodStav2.Visible = False
  End Sub
End Class
