' Adds and loads employee and employer records on this form through the LINQ to SQL context db.
' Each save handler first checks the required inputs, turning every empty one yellow and every
' filled one white, and collects their labels into one message. Only when nothing is missing does
' it build a new entity with an ID one above the current maximum, insert it and submit it.
' Selecting an entry in CmbEmploye, CmbPojistovna or CmbZamestnavatel reads that record back into
' the same controls that the save handlers read. Dates are kept as dd.MM.yyyy text, and employer
' workload is kept as days, a space, then hours.
Imports System.Data.Linq

Partial Public Class PKNP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves a new employee after two validation passes: the personal fields first, then the
    ''' foreign insurer fields, but only when the user answers Yes to the question dialog. If the
    ''' first pass finds gaps, nothing is saved and the question is never asked.
    ''' </summary>
    Private Sub BtnAddEmploye_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddEmploye.Click

        'osetreni spatneho vyplneni
        Dim emptyfields As String
        ' The labels of missing fields accumulate here, each wrapped in pipes with a trailing
        ' space; an empty result is the only signal that every check passed.
        emptyfields = ""
        ' Every check sets the colour in both branches, so a field that was yellow after an
        ' earlier failed attempt turns white again once it is filled.
        If TxtPrijmeni1.Text = "" Then
            TxtPrijmeni1.BackColor = Color.Yellow
            emptyfields = emptyfields & "|příjmení| "
        Else
            TxtPrijmeni1.BackColor = Color.White
        End If

        If TxtJmeno1.Text = "" Then
            TxtJmeno1.BackColor = Color.Yellow
            emptyfields = emptyfields & "|jméno| "
        Else
            TxtJmeno1.BackColor = Color.White
        End If

        ' The ID field counts as empty while it still holds the placeholder mask "XXX XXX XXXX",
        ' not when its text is blank.
        If TxtRC1.Text = "XXX XXX XXXX" Then
            TxtRC1.BackColor = Color.Yellow
            emptyfields = emptyfields & "|rodné číslo| "
        Else
            TxtRC1.BackColor = Color.White
        End If

        If TxtUlice2.Text = "" Then
            TxtUlice2.BackColor = Color.Yellow
            emptyfields = emptyfields & "|ulice| "
        Else
            TxtUlice2.BackColor = Color.White
        End If

        If TxtCP2.Text = "" Then
            TxtCP2.BackColor = Color.Yellow
            emptyfields = emptyfields & "|číslo popisné| "
        Else
            TxtCP2.BackColor = Color.White
        End If

        If TxtPohlavi.Text = "" Then
            TxtPohlavi.BackColor = Color.Yellow
            emptyfields = emptyfields & "|pohlaví| "
        Else
            TxtPohlavi.BackColor = Color.White
        End If

        If TxtRodnePrijmeni2.Text = "" Then
            TxtRodnePrijmeni2.BackColor = Color.Yellow
            emptyfields = emptyfields & "|rodné příjmení| "
        Else
            TxtRodnePrijmeni2.BackColor = Color.White
        End If

        ' Combo boxes count as unfilled while their selected value equals UID_City_other (or
        ' UID_State_other for the state lists below), rather than when nothing is selected.
        If CmbMesto.SelectedValue = UID_City_other Then
            CmbMesto.BackColor = Color.Yellow
            emptyfields = emptyfields & "|město| "
        Else
            CmbMesto.BackColor = Color.White
        End If

        If TxtRodStav2.Text = "" Then
            TxtRodStav2.BackColor = Color.Yellow
            emptyfields = emptyfields & "|rodinný stav| "
        Else
            TxtRodStav2.BackColor = Color.White
        End If

        If CmbMNarozeni.SelectedValue = UID_City_other Then
            CmbMNarozeni.BackColor = Color.Yellow
            emptyfields = emptyfields & "|místo narození| "
        Else
            CmbMNarozeni.BackColor = Color.White
        End If

        If CmbStat2.SelectedValue = UID_State_other Then
            CmbStat2.BackColor = Color.Yellow
            emptyfields = emptyfields & "|stát| "
        Else
            CmbStat2.BackColor = Color.White
        End If

        If CmbStatObcan.SelectedValue = UID_State_other Then
            CmbStatObcan.BackColor = Color.Yellow
            emptyfields = emptyfields & "|státní občanství| "
        Else
            CmbStatObcan.BackColor = Color.White
        End If

        ' Only emptiness is checked here; the text "0" passes this check and is treated specially
        ' when DruhDuchodu is derived below.
        If TxtDruhDuchodu.Text = "" Then
            TxtDruhDuchodu.BackColor = Color.Yellow
            emptyfields = emptyfields & "|druh důchodu| "
        Else
            TxtDruhDuchodu.BackColor = Color.White
        End If

        Dim Ulice3 As String
        Dim CP3 As String
        Dim CisloMesta3 As Integer?

        ' The second address is read only while ChcbPobyt2 is checked, and its fields are not
        ' validated. When it is unchecked all three values become null, so the database gets nulls
        ' even if the disabled boxes still show old text.
        If ChcbPobyt2.CheckState = CheckState.Checked Then
            Ulice3 = TxtUlice3.Text
            CP3 = TxtCP3.Text
            CisloMesta3 = CmbMesto2.SelectedValue
        Else
            Ulice3 = vbNullString
            CP3 = vbNullString
            CisloMesta3 = Nothing
        End If

        Dim DruhDuchodu As String
        ' Text "0" stores no income start date. Any other text stores the DtpDuchod date formatted
        ' as two-digit day, two-digit month and four-digit year, separated by dots.
        If TxtDruhDuchodu.Text = "0" Then
            DruhDuchodu = vbNullString
        Else
            DruhDuchodu = DtpDuchod.Value.ToString("dd.MM.yyyy")
        End If
        'konec

        If emptyfields = "" Then
            Dim result As MsgBoxResult
            ' Yes leads to the foreign insurer checks and a save that links CmbPojistovna; No
            ' saves straight away with no insurer. The Chcbpojistovna checkbox is not consulted
            ' here.
            result = MessageBox.Show("Byl zaměstnanec pojištěn u cizozemské pojištovny? Pokud ano, prosím nejprve vyplňte údaje o cizozemské pojišťovně a uložte je,nebo vyberte ze seznamu cizozemských pojištoven.", "Dotaz", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = MsgBoxResult.No Then
                'pokud neni pojistovna tak pojisten u tuzemske
                Dim emplIDq As Integer

                ' New key = current maximum employee ID + 1, so with a maximum of 41 the new row
                ' gets 42. The value is computed on the client before the insert.
                emplIDq = SQLQueries.SelectFromEmployesMaxID(db) + 1
                Dim newEmployes = New Employe With {
                                    .ID_Employe = emplIDq,
                                    .LastName = TxtPrijmeni1.Text,
                                    .FirstName = TxtJmeno1.Text
                }
                If TxtTitul1.Text = "" Then
                    newEmployes.Titular = vbNullString
                Else
                    newEmployes.Titular = TxtTitul1.Text
                End If
                ' Whatever the branch above chose, Titular ends up as the raw TxtTitul1 text.
                newEmployes.Titular = TxtTitul1.Text
                newEmployes.DateOfBirth = DtpNarozeni.Value.ToString("dd.MM.yyyy")
                ' Spaces from the mask are stripped, so "123 456 7890" is stored as "1234567890".
                newEmployes.PIN = TxtRC1.Text.Replace(" ", "")
                newEmployes.Streat = TxtUlice2.Text
                newEmployes.HouseNo = TxtCP2.Text
                newEmployes.UID_CityTEmployes = CmbMesto.SelectedValue
                ' The sex and marital status IDs come straight from text boxes; no conversion or
                ' lookup is done here.
                newEmployes.ID_SexTEmployes = TxtPohlavi.Text

                If TxtRodnePrijmeni2.Text = "" Then
                    newEmployes.Surname = vbNullString
                Else
                    newEmployes.Surname = TxtRodnePrijmeni2.Text
                End If
                newEmployes.ID_MaritalStatusTEmployes = TxtRodStav2.Text
                newEmployes.UID_CityBirthPlaceTEmployes = CmbMNarozeni.SelectedValue
                newEmployes.ID_State = CmbStat2.SelectedValue
                ' TxtPocetDeti is not validated, so its text is converted implicitly when
                ' assigned.
                newEmployes.ChildrenCount = TxtPocetDeti.Text
                newEmployes.Citizenship = CmbStatObcan.SelectedValue
                newEmployes.OtherLastName = TxtDalsiPrijmeni2.Text
                newEmployes.Street2 = Ulice3
                newEmployes.HouseNo2 = CP3
                newEmployes.UID_City2TEmployes = CisloMesta3
                newEmployes.ID_IncomeTypeTEmployes = CmbDruhDuchodu5.SelectedValue
                newEmployes.StartDateIncome = DruhDuchodu
                ' In the domestic branch the insurer link and the insurance number are both stored
                ' as null.
                newEmployes.ID_InsuranceCompanyTEmployes = Nothing
                newEmployes.InsurenceNo = vbNullString


                ' InsertOnSubmit only queues the row; SubmitChanges writes it. Neither call is
                ' wrapped in error handling, so a database failure leaves this handler with an
                ' exception.
                db.Employes.InsertOnSubmit(newEmployes)
                db.SubmitChanges()
            Else
                ' pokud je

                Dim emptyfields2 As String
                ' This second pass runs only after the user answers Yes. Its own message lists
                ' just the insurer fields, because the personal fields have already passed.
                emptyfields2 = ""

                If TxtNazev6.Text = "" Then
                    TxtNazev6.BackColor = Color.Yellow
                    emptyfields2 = emptyfields2 & "|název nositele pojištění| "
                Else
                    TxtNazev6.BackColor = Color.White
                End If

                If TxtUlice6.Text = "" Then
                    TxtUlice6.BackColor = Color.Yellow
                    emptyfields2 = emptyfields2 & "|ulice| "
                Else
                    TxtUlice6.BackColor = Color.White
                End If

                If TxtCp6.Text = "" Then
                    TxtCp6.BackColor = Color.Yellow
                    emptyfields2 = emptyfields2 & "|číslo popisné| "
                Else
                    TxtCp6.BackColor = Color.White
                End If

                If CmbMesto4.SelectedValue = UID_City_other Then
                    CmbMesto4.BackColor = Color.Yellow
                    emptyfields2 = emptyfields2 & "|město| "
                Else
                    CmbMesto4.BackColor = Color.White
                End If

                If CmbStat6.SelectedValue = UID_State_other Then
                    CmbStat6.BackColor = Color.Yellow
                    emptyfields2 = emptyfields2 & "|stát| "
                Else
                    CmbStat6.BackColor = Color.White
                End If

                If TxtCizozemskeCisloPoj6.Text = "" Then
                    TxtCizozemskeCisloPoj6.BackColor = Color.Yellow
                    emptyfields2 = emptyfields2 & "|číslo pojištění| "
                Else
                    TxtCizozemskeCisloPoj6.BackColor = Color.White
                End If

                ' Apart from the insurer link and number, this builds the same Employe as the No
                ' branch; the two blocks must be kept in step when fields change.
                If emptyfields2 = "" Then
                    Dim emplIDq As Integer

                    emplIDq = SQLQueries.SelectFromEmployesMaxID(db) + 1
                    Dim newEmployes = New Employe With {
                                        .ID_Employe = emplIDq,
                                        .LastName = TxtPrijmeni1.Text,
                                        .FirstName = TxtJmeno1.Text
                    }
                    If TxtTitul1.Text = "" Then
                        newEmployes.Titular = vbNullString
                    Else
                        newEmployes.Titular = TxtTitul1.Text
                    End If
                    newEmployes.Titular = TxtTitul1.Text
                    newEmployes.DateOfBirth = DtpNarozeni.Value.ToString("dd.MM.yyyy")
                    newEmployes.PIN = TxtRC1.Text.Replace(" ", "")
                    newEmployes.Streat = TxtUlice2.Text
                    newEmployes.HouseNo = TxtCP2.Text
                    newEmployes.UID_CityTEmployes = CmbMesto.SelectedValue
                    newEmployes.ID_SexTEmployes = TxtPohlavi.Text

                    If TxtRodnePrijmeni2.Text = "" Then
                        newEmployes.Surname = vbNullString
                    Else
                        newEmployes.Surname = TxtRodnePrijmeni2.Text
                    End If
                    newEmployes.ID_MaritalStatusTEmployes = TxtRodStav2.Text
                    newEmployes.UID_CityBirthPlaceTEmployes = CmbMNarozeni.SelectedValue
                    newEmployes.ID_State = CmbStat2.SelectedValue
                    newEmployes.ChildrenCount = TxtPocetDeti.Text
                    newEmployes.Citizenship = CmbStatObcan.SelectedValue
                    newEmployes.OtherLastName = TxtDalsiPrijmeni2.Text
                    newEmployes.Street2 = Ulice3
                    newEmployes.HouseNo2 = CP3
                    newEmployes.UID_City2TEmployes = CisloMesta3
                    newEmployes.ID_IncomeTypeTEmployes = CmbDruhDuchodu5.SelectedValue
                    newEmployes.StartDateIncome = DruhDuchodu
                    ' The insurer is taken from the CmbPojistovna selection, not from the typed
                    ' name and address, which are only checked for emptiness.
                    newEmployes.ID_InsuranceCompanyTEmployes = CmbPojistovna.SelectedValue
                    newEmployes.InsurenceNo = TxtCizozemskeCisloPoj6.Text


                    db.Employes.InsertOnSubmit(newEmployes)
                    db.SubmitChanges()
                Else
                    ' Nothing is saved. The personal fields keep their values, so the user can
                    ' fill in the insurer data and press the button again.
                    MessageBox.Show("Vyplňte tato prázdná pole: " & emptyfields2, "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If
        Else
            MessageBox.Show("Vyplňte tato prázdná pole: " & emptyfields, "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Checks the ID text whenever its box loses focus, but skips the untouched placeholder mask.
    ''' When kontrola_RC returns False, the Rodne_cislo form is shown modally, and the field is left
    ''' unchanged.
    ''' </summary>
    Private Sub TxtRC1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtRC1.LostFocus
        If TxtRC1.Text = "XXX XXX XXXX" Then
        Else
            Dim check As Boolean

            check = kontrola_RC(TxtRC1.Text)

            If check = False Then
                Rodne_cislo.ShowDialog()
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the employee controls from the record whose ID is selected in CmbEmploye. It does this
    ''' only when the query returns exactly one row; otherwise the controls keep their current
    ''' contents.
    ''' </summary>
    Private Sub CmbEmploye_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbEmploye.SelectedIndexChanged
        Dim emplQuery As List(Of Employe)
        Dim emplQueryId As Integer
        emplQueryId = CmbEmploye.SelectedValue

        emplQuery = SQLQueries.SelectEmployeWhereID(db, emplQueryId).ToList()
        If emplQuery.Count = 1 Then
            TxtPrijmeni1.Text = emplQuery(0).LastName
            TxtJmeno1.Text = emplQuery(0).FirstName
            TxtTitul1.Text = emplQuery(0).Titular
            ' DateOfBirth is the dd.MM.yyyy text written on save, converted back to a Date
            ' implicitly on assignment.
            DtpNarozeni.Value = emplQuery(0).DateOfBirth
            TxtRC1.Text = emplQuery(0).PIN
            TxtUlice2.Text = emplQuery(0).Streat
            TxtCP2.Text = emplQuery(0).HouseNo

            ' Sex, City, City1, MaritalStatuss and IncomeType are association properties of the
            ' loaded row. City feeds the address city box and City1 feeds the birthplace box,
            ' mirroring UID_CityTEmployes and UID_CityBirthPlaceTEmployes on save.
            TxtPohlavi.Text = emplQuery(0).Sex.ID_Sex
            TxtRodnePrijmeni2.Text = emplQuery(0).Surname

            CmbMesto.SelectedValue = emplQuery(0).City.UID
            TxtRodStav2.Text = emplQuery(0).MaritalStatuss.ID_MaritalStatus
            CmbMNarozeni.SelectedValue = emplQuery(0).City1.UID
            CmbStat2.SelectedValue = emplQuery(0).ID_State
            TxtPocetDeti.Text = emplQuery(0).ChildrenCount
            CmbStatObcan.SelectedValue = emplQuery(0).Citizenship
            TxtDalsiPrijmeni2.Text = emplQuery(0).OtherLastName
            TxtUlice3.Text = emplQuery(0).Street2
            TxtCP3.Text = emplQuery(0).HouseNo2
            ' A null second-address city leaves CmbMesto2 on its previous selection. By contrast,
            ' the second street and house number are always overwritten, with empty values if need
            ' be.
            If IsNothing(emplQuery(0).UID_City2TEmployes) Then
            Else
                CmbMesto2.SelectedValue = emplQuery(0).UID_City2TEmployes
            End If
            CmbDruhDuchodu5.SelectedValue = emplQuery(0).IncomeType.ID_IncomeType
            ' In Visual Basic a string equal to Nothing also compares equal to "", so the picker
            ' is left alone for both a null and an empty start date.
            If IsNothing(emplQuery(0).StartDateIncome) Or emplQuery(0).StartDateIncome = "" Then
            Else
                DtpDuchod.Value = emplQuery(0).StartDateIncome
            End If

        End If

    End Sub

    ''' <summary>
    ''' Enables or disables the second-address controls together. BtnAddEmploye_Click reads the same
    ''' checkbox, so disabled fields are saved as nulls.
    ''' </summary>
    Private Sub ChcbPobyt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcbPobyt2.CheckedChanged
        If (ChcbPobyt2.CheckState = CheckState.Checked) Then
            TxtUlice3.Enabled = True
            TxtCP3.Enabled = True
            CmbMesto2.Enabled = True
        Else
            TxtUlice3.Enabled = False
            TxtCP3.Enabled = False
            CmbMesto2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switches every foreign insurer input, including the CmbPojistovna list, on or off as a
    ''' group. It has no effect on which branch BtnAddEmploye_Click takes.
    ''' </summary>
    Private Sub Chcbpojistovna_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chcbpojistovna.CheckedChanged
        If (Chcbpojistovna.CheckState = CheckState.Checked) Then
            TxtNazev6.Enabled = True
            TxtUlice6.Enabled = True
            TxtCp6.Enabled = True
            CmbMesto4.Enabled = True
            TxtCizozemskeCisloPoj6.Enabled = True
            CmbStat6.Enabled = True
            CmbPojistovna.Enabled = True
        Else
            TxtNazev6.Enabled = False
            TxtUlice6.Enabled = False
            TxtCp6.Enabled = False
            CmbMesto4.Enabled = False
            TxtCizozemskeCisloPoj6.Enabled = False
            CmbStat6.Enabled = False
            CmbPojistovna.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected insurer's name and address into the insurer fields and takes the first
    ''' row if several are returned. The state is not stored on the company; it is read through its
    ''' City association's ID_State_TCity.
    ''' </summary>
    Private Sub CmbPojistovna_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPojistovna.SelectedIndexChanged
        Dim PojistovnaQuery As List(Of InsuranceCompany)
        Dim PojistovnaQueryId As Integer

        PojistovnaQueryId = CmbPojistovna.SelectedValue
        PojistovnaQuery = SQLQueries.SelectInsuranceCompanyWhereID(db, PojistovnaQueryId).ToList()
        If PojistovnaQuery.Count > 0 Then
            TxtNazev6.Text = PojistovnaQuery(0).Name
            TxtUlice6.Text = PojistovnaQuery(0).Street
            TxtCp6.Text = PojistovnaQuery(0).HouseNo
            CmbMesto4.SelectedValue = PojistovnaQuery(0).UID_CityTInsurenceCompany
            CmbStat6.SelectedValue = PojistovnaQuery(0).City.ID_State_TCity

        End If

    End Sub

    ''' <summary>
    ''' Validates and saves a new employer the same way as the employee button, without a second
    ''' stage. The two NumericUpDown workload fields count as empty when their value is 0.
    ''' </summary>
    Private Sub BtnAddEmployer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddEmployer.Click
        'osetreni spatneho vyplneni
        Dim emptyfields3 As String
        emptyfields3 = ""
        If TxtNazev.Text = "" Then
            TxtNazev.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|název| "
        Else
            TxtNazev.BackColor = Color.White
        End If

        If TxtUlice4.Text = "" Then
            TxtUlice4.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|ulice| "
        Else
            TxtUlice4.BackColor = Color.White
        End If

        If TxtCp4.Text = "" Then
            TxtCp4.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|číslo popisné| "
        Else
            TxtCp4.BackColor = Color.White
        End If

        If CmbMesto3.SelectedValue = UID_City_other Then
            CmbMesto3.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|město| "
        Else
            CmbMesto3.BackColor = Color.White
        End If

        If CmbStat4.SelectedValue = UID_State_other Then
            CmbStat4.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|stát| "
        Else
            CmbStat4.BackColor = Color.White
        End If

        If TxtVariabilniSymbol4.Text = "" Then
            TxtVariabilniSymbol4.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|variabilní symbol| "
        Else
            TxtVariabilniSymbol4.BackColor = Color.White
        End If
        If TxtIC4.Text = "" Then
            TxtIC4.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|IČ| "
        Else
            TxtIC4.BackColor = Color.White
        End If

        If CmbStatIC4.SelectedValue = UID_State_other Then
            CmbStatIC4.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|stát který IČ vydal| "
        Else
            CmbStatIC4.BackColor = Color.White
        End If

        If TxtDruhCinnosti4.Text = "" Then
            TxtDruhCinnosti4.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|druh činnosti| "
        Else
            TxtDruhCinnosti4.BackColor = Color.White
        End If

        ' CmbStat4 and CmbStat3 are only checked here; their values are not written to the
        ' Employer. On load, CmbStat4 comes from the city's state and CmbStat3 from
        ' ID_StateTEmployers.
        If CmbStat3.SelectedValue = UID_State_other Then
            CmbStat3.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|místo výkonu činnosti| "
        Else
            CmbStat3.BackColor = Color.White
        End If

        If NudDays.Value = 0 Then
            NudDays.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|úvazek dní týdně| "
        Else
            NudDays.BackColor = Color.White
        End If

        If NudHours.Value = 0 Then
            NudHours.BackColor = Color.Yellow
            emptyfields3 = emptyfields3 & "|úvazek hodin týdně| "
        Else
            NudHours.BackColor = Color.White
        End If

        'konec
        If emptyfields3 = "" Then
            Dim ZID As Integer
            Dim newEmployer As Employer

            ' Employer keys follow the same max + 1 rule as employees, for example a maximum of 7
            ' gives 8.
            ZID = SQLQueries.SelectFromEmployersMaxID(db) + 1
            newEmployer = New Employer With {
                .ID_Employer = ZID,
                .Name = TxtNazev.Text
                }
            newEmployer.Streat = TxtUlice4.Text
            newEmployer.HouseNo = TxtCp4.Text
            newEmployer.UID_CityTEmployers = CmbMesto3.SelectedValue
            newEmployer.ID_ActivityTypeTEmployers = TxtDruhCinnosti4.Text
            ' The single stored state is the one chosen in CmbStatIC4, the box checked against
            ' UID_State_other for the IČ label.
            newEmployer.ID_StateTEmployers = CmbStatIC4.SelectedValue
            ' The anticipated income is stored without validation, so a value of 0 is accepted.
            newEmployer.AnticipatedGroosIncome = NudPrijem.Value
            ' The same form that CmbZamestnavatel_SelectedIndexChanged reads: days, a space, hours.
            newEmployer.WorkLoad = NudDays.Value & " " & NudHours.Value
            newEmployer.IdentificationNo = TxtIC4.Text
            newEmployer.VariableSymbol = TxtVariabilniSymbol4.Text
            ' Both dates are saved as dd.MM.yyyy text. Nothing compares them, so a stop date
            ' before the start date is stored as entered.
            newEmployer.StartDate = DtmVstupDoZ.Value.ToString("dd.MM.yyyy")
            newEmployer.StopDate = DtmUkonceniZ.Value.ToString("dd.MM.yyyy")

            db.Employers.InsertOnSubmit(newEmployer)
            db.SubmitChanges()
        Else
            MessageBox.Show("Vyplňte tato prázdná pole: " & emptyfields3, "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub TxtVariabilniSymbol4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtVariabilniSymbol4.LostFocus

    End Sub

    ''' <summary>
    ''' Loads the selected employer into the employer controls and takes the first row when any
    ''' exist. The city, activity type and state boxes are restored from IDs and associations, as in
    ''' the employee loader.
    ''' </summary>
    Private Sub CmbZamestnavatel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbZamestnavatel.SelectedIndexChanged
        Dim zamQuery As List(Of Employer)
        Dim zamQneryId As Integer

        zamQneryId = CmbZamestnavatel.SelectedValue
        zamQuery = SQLQueries.SelectEmployerWhereID(db, zamQneryId).ToList()
        If zamQuery.Count > 0 Then
            TxtNazev.Text = zamQuery(0).Name
            TxtUlice4.Text = zamQuery(0).Streat
            TxtCp4.Text = zamQuery(0).HouseNo

            CmbMesto3.SelectedValue = zamQuery(0).UID_CityTEmployers
            ' The state box shows the state of the employer's city rather than a stored value.
            CmbStat4.SelectedValue = zamQuery(0).City.ID_State_TCity
            TxtVariabilniSymbol4.Text = zamQuery(0).VariableSymbol
            TxtIC4.Text = zamQuery(0).IdentificationNo
            CmbStatIC4.SelectedValue = zamQuery(0).ID_StateTEmployers
            TxtDruhCinnosti4.Text = zamQuery(0).ActivityType.ID_ActivityType
            CmbStat3.SelectedValue = zamQuery(0).ID_StateTEmployers
            NudPrijem.Value = zamQuery(0).AnticipatedGroosIncome
            Dim TYden As String
            TYden = zamQuery(0).WorkLoad
            Dim workdayI, workhoursI As Integer
            ' The day count is the first character alone and the hours are everything from index
            ' 2, so "5 40" gives 5 days and 40 hours. A part that does not parse leaves that
            ' variable at 0.
            Integer.TryParse(TYden.Chars(0), workdayI)
            NudDays.Value = workdayI
            Integer.TryParse(TYden.Substring(2), workhoursI)
            NudHours.Value = workhoursI
            ' The stored dd.MM.yyyy texts are converted back to Date implicitly when assigned to
            ' the pickers.
            DtmVstupDoZ.Value = zamQuery(0).StartDate
            DtmUkonceniZ.Value = zamQuery(0).StopDate
        End If
    End Sub

End Class
