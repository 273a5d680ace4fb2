''' <summary>The jobs on the database: PKNP's lists, picking rows, adding cities, states, employees, employers.</summary>
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test and disposes it afterwards, so every test here ends
    ''' by closing the forms it left open and clearing the default instances.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    ''' <summary>
    ''' Shared and Friend so the check and submission tests open PKNP the same way. Ui.Run waits for
    ''' the menu click to return, which works only because the click shows PKNP without a modal
    ''' loop; steps that open dialogs go through Ui.Start instead.
    ''' </summary>
    Friend Shared Function OpenPknp() As PKNP
        Ui.Run(Sub() MyProject.Forms.Main.PřihláškaKNemocenskémuPojištěníToolStripMenuItem.PerformClick())
        ' Ui.Forms reads My.Forms on the UI thread, whose default PKNP is the one the click just
        ' showed.
        Return Ui.Forms.PKNP
    End Function

    <Fact>
    Public Sub OpeningPknpFillsEveryList()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   ' Each of these twelve lists must hold at least one row from the seeded
                   ' database; the combo's name in the message tells which one came up empty.
                   For Each combo As ComboBox In {form.CmbEmploye, form.CmbZamestnavatel, form.CmbPojistovna, form.CmbMesto, form.CmbMNarozeni, form.CmbStat2, form.CmbStatObcan, form.CmbOssz, form.CmbPohlavi2, form.CmBRodStav2, form.CmbDCinnosti4, form.CmbDruhDuchodu5}
                       Assert.True(combo.Items.Count > 0, combo.Name & " is empty")
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheForm()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.TxtPrijmeni1.Text = "Novák"
                   ' The clear command sits on Main's menu, not on PKNP, yet it must empty PKNP's
                   ' fields; one filled surname is enough to see it.
                   MyProject.Forms.Main.VymazatVšeToolStripMenuItem.PerformClick()
                   Assert.Equal("", form.TxtPrijmeni1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PickingAnEmployeeFillsItsFieldsWithItsBirthplace()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   ' Setting SelectedValue triggers the same selection events as a user's pick, so
                   ' the form copies employee 2's row into its fields.
                   form.CmbEmploye.SelectedValue = 2
                   Assert.Equal("Svobodová", form.TxtPrijmeni1.Text)
                   ' The birth number 8557224005 carries month 57, that is July plus 50 for a
                   ' woman, so the date 22 July 1985 and the sex Z below agree with it.
                   Assert.Equal("8557224005", form.TxtRC1.Text)
                   Assert.Equal(New Date(1985, 7, 22), form.DtpNarozeni.Value.Date)
                   ' Residence city 3 and birthplace 4 differ, so filling one list from the
                   ' other's column would fail here.
                   Assert.Equal(3, form.CmbMesto.SelectedValue)
                   Assert.Equal(4, form.CmbMNarozeni.SelectedValue)
                   Assert.Equal("Z", form.TxtPohlavi.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PickingAnEmployerFillsItsFields()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.CmbZamestnavatel.SelectedValue = 2
                   Assert.Equal("Pekárna Ostrava s.r.o.", form.TxtNazev.Text)
                   Assert.Equal("45678901", form.TxtIC4.Text)
                   ' Days 3 and hours 20 come from the employer's stored workload; saving this
                   ' employer later writes them back as "3 20".
                   Assert.Equal(3D, form.NudDays.Value)
                   Assert.Equal(20D, form.NudHours.Value)
                   Assert.Equal(3, form.CmbMesto3.SelectedValue)
               End Sub)
    End Sub

    <Fact>
    Public Sub PickingAnInsurerFillsItsFields()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.CmbPojistovna.SelectedValue = 2
                   Assert.Equal("Österreichische Gesundheitskasse", form.TxtNazev6.Text)
                   Assert.Equal(5, form.CmbMesto4.SelectedValue)
                   Assert.Equal(4, form.CmbStat6.SelectedValue)
               End Sub)
    End Sub

    <Fact>
    Public Sub APickListShowsOnFocusWritesItsCodeAndHidesOnLeaving()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   ' An employer is picked first so the day, hour and income fields hold values
                   ' from its row before the activity code overwrites them.
                   form.CmbZamestnavatel.SelectedValue = 1
                   ' Raising GotFocus on the code box is what makes its hidden pick list visible.
                   Ui.RaiseFocus(form.TxtDruhCinnosti4, "OnGotFocus")
                   Assert.True(form.CmbDCinnosti4.Visible)
                   ' Activity "Z" sets days and hours to 1 and the income to 0.
                   form.CmbDCinnosti4.SelectedValue = "Z"
                   Assert.Equal("Z", form.TxtDruhCinnosti4.Text)
                   Assert.Equal({1D, 1D, 0D}, {form.NudDays.Value, form.NudHours.Value, form.NudPrijem.Value})
                   ' Losing focus on the list itself, not on the text box, hides it again.
                   Ui.RaiseFocus(form.CmbDCinnosti4, "OnLostFocus")
                   Assert.False(form.CmbDCinnosti4.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub PickingACityFillsItsPostalCode()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   ' City 2 is Brno; selecting it copies its postal code 60200 into the address's
                   ' PSČ field.
                   form.CmbMesto.SelectedValue = 2
                   Assert.Equal("60200", form.TxtPSC2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddingACityWithANewPostalCodeSavesBothAndSelectsTheCity()
        Dim form As PKNP = OpenPknp()
        ' Key 6 in the city list opens the Add_city dialog, so the step is started without waiting
        ' and the dialog is then awaited by type; the postal code dialog opens on top of it the
        ' same way.
        Ui.Start(Sub() form.CmbMesto.SelectedValue = 6)
        Dim city As Add_city = Ui.WaitFor(Of Add_city)()
        Ui.Start(Sub() city.BtnAddZippCoce.PerformClick())
        Dim zip As Add_ZippCode = Ui.WaitFor(Of Add_ZippCode)()
        Ui.Run(Sub() zip.TxtZippCode.Text = "50002")
        Ui.Start(Sub() zip.OK_Button.PerformClick())
        ' Answer reads the confirmation text, answers OK and returns only after the box's loop has
        ' ended, so the new code is saved when the next step runs.
        Assert.Equal("Přidat PSČ 50002?", Ui.Answer(DialogResult.OK))
        Ui.Run(Sub()
                   ' Refocusing reloads the postal code list; the new code 50002 must come up
                   ' selected.
                   Ui.RaiseFocus(city.CmbZippCode, "OnGotFocus")
                   Assert.Equal("50002", city.CmbZippCode.Text)
                   ' The added code's key is kept so it can be restored after checking that a
                   ' refocus keeps another selection, here key 1 with 11000, instead of jumping
                   ' back to the new row.
                   Dim added As Object = city.CmbZippCode.SelectedValue
                   city.CmbZippCode.SelectedValue = 1
                   Ui.RaiseFocus(city.CmbZippCode, "OnGotFocus")
                   Assert.Equal("11000", city.CmbZippCode.Text)
                   city.CmbZippCode.SelectedValue = added
                   city.TxtNewMesto.Text = "Hradec Králové"
               End Sub)
        Ui.Start(Sub() city.OK_Button.PerformClick())
        Assert.Equal("Přidat město Hradec Králové s PSČ 50002?", Ui.Answer(DialogResult.OK))
        Ui.Run(Sub()
                   ' After the city is confirmed the dialog is hidden, and PKNP's city list, once
                   ' refocused, holds and selects the new city with its postal code.
                   Assert.False(city.Visible)
                   Ui.RaiseFocus(form.CmbMesto, "OnGotFocus")
                   Assert.Equal("Hradec Králové", form.CmbMesto.Text)
                   Assert.Equal("50002", form.TxtPSC2.Text)
                   ' Selecting key 2 after the reload shows the old rows are still there under
                   ' their keys.
                   form.CmbMesto.SelectedValue = 2
                   Ui.RaiseFocus(form.CmbMesto, "OnGotFocus")
                   Assert.Equal("Brno", form.CmbMesto.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnExistingPostalCodeOrCityIsRefused()
        Dim form As PKNP = OpenPknp()
        Ui.Start(Sub() form.CmbMesto.SelectedValue = 6)
        Dim city As Add_city = Ui.WaitFor(Of Add_city)()
        Ui.Start(Sub() city.BtnAddZippCoce.PerformClick())
        Dim zip As Add_ZippCode = Ui.WaitFor(Of Add_ZippCode)()
        Ui.Run(Sub() zip.TxtZippCode.Text = "60200")
        Ui.Start(Sub() zip.OK_Button.PerformClick())
        ' 60200 already belongs to Brno, so the dialog refuses it with a message instead of adding
        ' it.
        Assert.Equal("PSČ 60200 už v seznamu je.", Ui.Answer(DialogResult.OK))
        Ui.Run(Sub()
                   ' Key 2 in the postal code list is 60200, so Brno with it repeats an existing
                   ' city and must be refused too.
                   city.CmbZippCode.SelectedValue = 2
                   city.TxtNewMesto.Text = "Brno"
               End Sub)
        Ui.Start(Sub() city.OK_Button.PerformClick())
        Assert.Equal("Město Brno s PSČ 60200 už v seznamu je.", Ui.Answer(DialogResult.OK))
        ' A fresh data context reads the database itself, so exactly one Brno row shows the
        ' refusal wrote nothing.
        Assert.Equal(1, New DataClasses1DataContext().Cities.Count(Function(c) c.City = "Brno"))
    End Sub

    <Fact>
    Public Sub AddingAStateSavesItAndSelectsIt()
        Dim form As PKNP = OpenPknp()
        ' Key 5 in the state list opens Add_state the way key 6 in the city list opens Add_city.
        Ui.Start(Sub() form.CmbStat2.SelectedValue = 5)
        Dim state As Add_state = Ui.WaitFor(Of Add_state)()
        Ui.Run(Sub()
                   state.TxtNewState.Text = "Polsko"
                   state.Txtkod.Text = "PL"
               End Sub)
        Ui.Start(Sub() state.OK_Button.PerformClick())
        Assert.Equal("Přidat stát Polsko?", Ui.Answer(DialogResult.OK))
        Ui.Run(Sub()
                   Ui.RaiseFocus(form.CmbStat2, "OnGotFocus")
                   Assert.Equal("Polsko", form.CmbStat2.Text)
                   form.CmbStat2.SelectedValue = 2
                   Ui.RaiseFocus(form.CmbStat2, "OnGotFocus")
                   Assert.Equal("Slovensko", form.CmbStat2.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AStateIsRefusedWhenItExistsOrAFieldIsEmpty()
        Dim form As PKNP = OpenPknp()
        Ui.Start(Sub() form.CmbStat2.SelectedValue = 5)
        Dim state As Add_state = Ui.WaitFor(Of Add_state)()
        Ui.Run(Sub() state.TxtNewState.Text = "Slovensko")
        Ui.Start(Sub() state.OK_Button.PerformClick())
        ' With the code left empty the dialog asks for both fields before it looks at the list.
        Assert.Equal("Vyplňte název státu i kód státu.", Ui.Answer(DialogResult.OK))
        Ui.Run(Sub() state.Txtkod.Text = "SK")
        Ui.Start(Sub() state.OK_Button.PerformClick())
        ' With both fields filled, the existing name Slovensko is refused, and after both refusals
        ' the dialog is still open.
        Assert.Equal("Stát Slovensko už v seznamu je.", Ui.Answer(DialogResult.OK))
        Assert.True(Ui.Run(Function() state.Visible))
    End Sub

    ''' <summary>
    ''' Each call builds a new data context so it sees what the form saved; Single fails on no row
    ''' or on two, so the check also proves one save per click.
    ''' </summary>
    Private Shared Function SavedEmploye(ByVal lastName As String) As Employe
        Return (From e In New DataClasses1DataContext().Employes Where e.LastName = lastName).Single()
    End Function

    <Fact>
    Public Sub AddingAnEmployeeWithADomesticInsurerSavesIt()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.CmbEmploye.SelectedValue = 2
                   form.TxtPrijmeni1.Text = "Dvořáková"
               End Sub)
        Ui.Start(Sub() form.BtnAddEmploye.PerformClick())
        ' The add button first asks whether the insurer was foreign; the question goes on past
        ' this text, and No saves the employee without an insurer key.
        Assert.StartsWith("Byl zaměstnanec pojištěn u cizozemské pojištovny?", Ui.Answer(DialogResult.No))
        ' Answer returns after the question's loop ends, so the save has run before the database
        ' is read.
        Dim saved As Employe = SavedEmploye("Dvořáková")
        ' The PIN is the birth number shown in TxtRC1 for employee 2, and the birthplace key 4 is
        ' the one its selection put in CmbMNarozeni.
        Assert.Equal("8557224005", saved.PIN)
        Assert.Equal(4, saved.UID_CityBirthPlaceTEmployes)
        Assert.Equal("S", saved.ID_IncomeTypeTEmployes)
        ' The income start date is stored as text in day.month.year form.
        Assert.Equal("01.09.2020", saved.StartDateIncome)
        Assert.Null(saved.ID_InsuranceCompanyTEmployes)
    End Sub

    <Fact>
    Public Sub AddingAnEmployeeWithAForeignInsurerSavesTheChosenInsurer()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.CmbEmploye.SelectedValue = 1
                   form.TxtPrijmeni1.Text = "Černý"
                   ' Insurer 2 is chosen in the list; answering Yes saves its key together with
                   ' the foreign number typed here.
                   form.CmbPojistovna.SelectedValue = 2
                   form.TxtCizozemskeCisloPoj6.Text = "AT-77"
               End Sub)
        Ui.Start(Sub() form.BtnAddEmploye.PerformClick())
        Ui.Answer(DialogResult.Yes)
        Dim saved As Employe = SavedEmploye("Černý")
        Assert.Equal(2, saved.ID_InsuranceCompanyTEmployes)
        Assert.Equal("AT-77", saved.InsurenceNo)
    End Sub

    <Fact>
    Public Sub AMissingEmployeeFieldTurnsYellowAndIsNamed()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.CmbEmploye.SelectedValue = 2
                   form.TxtJmeno1.Text = ""
               End Sub)
        Ui.Start(Sub() form.BtnAddEmploye.PerformClick())
        ' With only the first name empty, the message names that field between bars followed by a
        ' space, and the field's background turns yellow.
        Assert.Equal("Vyplňte tato prázdná pole: |jméno| ", Ui.Answer(DialogResult.OK))
        Assert.Equal(Color.Yellow, Ui.Run(Function() form.TxtJmeno1.BackColor))
    End Sub

    <Fact>
    Public Sub AddingAnEmployerSavesEveryField()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.CmbZamestnavatel.SelectedValue = 2
                   form.TxtNazev.Text = "Tiskárna Brno"
                   ' Ui.Run can click here because adding an employer shows no message box; a
                   ' modal box would block Run.
                   form.BtnAddEmployer.PerformClick()
               End Sub)
        ' The employer is found by its new name, so this row is the one just added, not employer 2
        ' it was copied from.
        Dim saved As Employer = (From e In New DataClasses1DataContext().Employers Where e.Name = "Tiskárna Brno").Single()
        Assert.Equal(3, saved.ID_Employer)
        Assert.Equal("Nádražní", saved.Streat)
        Assert.Equal(3, saved.UID_CityTEmployers)
        Assert.Equal("4", saved.ID_ActivityTypeTEmployers)
        ' The workload joins days 3 and hours 20 with a space, the same values picking employer 2
        ' put in NudDays and NudHours.
        Assert.Equal("3 20", saved.WorkLoad)
        Assert.Equal(12000, saved.AnticipatedGroosIncome)
        Assert.Equal("45678901", saved.IdentificationNo)
        ' Dates are kept as day.month.year text, as for the employee's income start.
        Assert.Equal("15.06.2022", saved.StartDate)
    End Sub

    <Fact>
    Public Sub AMissingEmployerFieldTurnsYellowAndIsNamed()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   form.CmbZamestnavatel.SelectedValue = 1
                   form.TxtUlice4.Text = ""
               End Sub)
        Ui.Start(Sub() form.BtnAddEmployer.PerformClick())
        Assert.Equal("Vyplňte tato prázdná pole: |ulice| ", Ui.Answer(DialogResult.OK))
        Assert.Equal(Color.Yellow, Ui.Run(Function() form.TxtUlice4.BackColor))
    End Sub

    <Fact>
    Public Sub TheInsurerListClosesOnlyWhenAnInsurerIsPicked()
        Dim form As PKNP = OpenPknp()
        ' The insurer list is shown without a modal loop, so Run can return its default instance
        ' at once.
        Dim list As In_company = Ui.Run(Function()
                                            MyProject.Forms.In_company.Show()
                                            Return MyProject.Forms.In_company
                                        End Function)
        ' DataGridView.OnCellClick is protected, so reflection calls it with a column and row
        ' index to act like a click on that cell.
        Dim click = Sub(column As Integer, row As Integer) GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list.DataGridView1, {New DataGridViewCellEventArgs(column, row)})
        Ui.Run(Sub()
                   ' A click in column 0 leaves the list open; a click in column 7 of row 0 picks
                   ' that insurer, closes the list, ticks the foreign insurer box and copies its
                   ' name.
                   click(0, 0)
                   Assert.True(list.Visible)
                   click(7, 0)
                   Assert.False(list.Visible)
                   Assert.Equal(CheckState.Checked, form.Chcbpojistovna.CheckState)
                   Assert.Equal("Všeobecná zdravotná poisťovňa", form.TxtNazev6.Text)
               End Sub)
    End Sub
End Class
