' Checks a registration form, then builds an XML submission from it and signs, encrypts and wraps
' it. When BtnOdeslat is clicked, each required field is checked: an empty one turns yellow and
' its label is added to a message, and a filled one is reset to white. If nothing is missing,
' state IDs are turned into state codes through SQLQueries and db, and the values go into a PRIHL
' XML element. That text is signed and encrypted with CAPICOM, using certificates picked by the
' serials in Label1 and Label2. The result is placed in a GovTalk envelope in the form field doc,
' saved, and Button3's click is raised.
Partial Public Class PKNP
    Inherits System.Windows.Forms.Form

    Private Sub BtnOdeslat_Click(sender As Object, e As EventArgs) Handles BtnOdeslat.Click

        ' zprava doubles as the pass/fail flag: it stays empty only if every check below passes,
        ' and the XML is built only in that case. Labels such as "|ulice|" can appear more than
        ' once, because several address sections share them.
        Dim zprava As String = "" ' kontrola vyplňěných formulářů
        Dim ulice2, cp2 As String
        Dim c2 As Integer?
        Dim Datum_od2 As String
        Dim stat_obcanstvi, stat_ic, stat_zamestnavatele, stat_bydliste, dalsi_prijmeni, Titul, PocetDeti, stat_cinnosti, hodin_tydne, dni_tydne, prijem As String
        Dim nazev_poj, u2, cp1, psc3, cit3, poj_stat, cis_pojist As String
        Dim ul1, cp, psc4, cit, Datum_od As String

        If TxtPrijmeni1.Text = "" Then
            TxtPrijmeni1.BackColor = Color.Yellow
            zprava = zprava + "|příjmení| "
        Else
            TxtPrijmeni1.BackColor = Color.White
        End If


        If TxtJmeno1.Text = "" Then
            TxtJmeno1.BackColor = Color.Yellow
            zprava = zprava + "|jméno| "
        Else
            TxtJmeno1.BackColor = Color.White
        End If


        ' The birth-number box counts as unfilled while it still shows its literal mask text "XXX
        ' XXX XXXX". Any other text passes, including an empty box.
        If TxtRC1.Text = "XXX XXX XXXX" Then
            TxtRC1.BackColor = Color.Yellow
            zprava = zprava + "|rodné číslo| "
        Else
            TxtRC1.BackColor = Color.White
        End If


        If TxtUlice2.Text = "" Then
            TxtUlice2.BackColor = Color.Yellow
            zprava = zprava + "|ulice| "
        Else
            TxtUlice2.BackColor = Color.White
        End If


        If TxtCP2.Text = "" Then
            TxtCP2.BackColor = Color.Yellow
            zprava = zprava + "|číslo popisné| "
        Else
            TxtCP2.BackColor = Color.White
        End If

        If TxtPohlavi.Text = "" Then
            TxtPohlavi.BackColor = Color.Yellow
            zprava = zprava + "|pohlaví| "
        Else
            TxtPohlavi.BackColor = Color.White
        End If


        If TxtRodnePrijmeni2.Text = "" Then
            TxtRodnePrijmeni2.BackColor = Color.Yellow
            zprava = zprava + "|rodné příjmení| "
        Else
            TxtRodnePrijmeni2.BackColor = Color.White
        End If


        ' UID_City_other works as the "nothing real chosen" value for city combos, and
        ' UID_State_other does the same for state combos below. Choosing it counts as a missing
        ' field.
        If CmbMesto.SelectedValue = UID_City_other Then
            CmbMesto.BackColor = Color.Yellow
            zprava = zprava + "|město| "
        Else
            CmbMesto.BackColor = Color.White
        End If


        If TxtRodStav2.Text = "" Then
            TxtRodStav2.BackColor = Color.Yellow
            zprava = zprava + "|rodinný stav| "
        Else
            TxtRodStav2.BackColor = Color.White
        End If


        If CmbMNarozeni.SelectedValue = UID_City_other Then
            CmbMNarozeni.BackColor = Color.Yellow
            zprava = zprava + "|místo narození| "
        Else
            CmbMNarozeni.BackColor = Color.White
        End If

        If CmbStat2.SelectedValue = UID_State_other Then
            CmbStat2.BackColor = Color.Yellow
            zprava = zprava + "|stát| "
        Else
            CmbStat2.BackColor = Color.White
        End If


        If CmbStatObcan.SelectedValue = UID_State_other Then
            CmbStatObcan.BackColor = Color.Yellow
            zprava = zprava + "|státní občanství| "
        Else
            CmbStatObcan.BackColor = Color.White
        End If

        If TxtDruhDuchodu.Text = "" Then
            TxtDruhDuchodu.BackColor = Color.Yellow
            zprava = zprava + "|druh důchodu| "
        Else
            TxtDruhDuchodu.BackColor = Color.White
        End If

        ' The second address is required only when ChcbPobyt2 is checked. When it is unchecked,
        ' its fields are neither checked nor highlighted.
        If ChcbPobyt2.CheckState = CheckState.Checked Then
            If TxtUlice3.Text = "" Then
                TxtUlice3.BackColor = Color.Yellow
                zprava = zprava + "|ulice| "

            Else
                TxtUlice3.BackColor = Color.White
                ulice2 = TxtUlice3.Text

            End If


            If TxtCP3.Text = "" Then
                TxtCP3.BackColor = Color.Yellow
                zprava = zprava + "|číslo popisné| "

            Else
                TxtCP3.BackColor = Color.White
                cp2 = TxtCP3.Text
            End If


            If CmbMesto2.SelectedValue = UID_City_other Then
                CmbMesto2.BackColor = Color.Yellow
                zprava = zprava + "|město| "

            Else
                CmbMesto2.BackColor = Color.White

            End If

            ' c2 takes the combo's value even when that value was just flagged as "other".
            c2 = CmbMesto2.SelectedValue

        Else
            ulice2 = Nothing
            cp2 = Nothing
            c2 = Nothing

        End If


        ' Pension type "0" leaves no start date. Any other type formats the picker value as
        ' day.month.four-digit-year.
        If TxtDruhDuchodu.Text = "0" Then
            Datum_od2 = Nothing
        Else
            Datum_od2 = DtpDuchod.Value.ToString("dd.MM.yyyy")

        End If

        ' The foreign insurer block is checked only when Chcbpojistovna is checked, just as the
        ' second address depends on ChcbPobyt2.
        If Chcbpojistovna.CheckState = CheckState.Checked Then
            If TxtNazev6.Text = "" Then
                TxtNazev6.BackColor = Color.Yellow
                zprava = zprava + "|název nositele pojištění| "
            Else
                TxtNazev6.BackColor = Color.White
            End If

            If TxtUlice6.Text = "" Then
                TxtUlice6.BackColor = Color.Yellow
                zprava = zprava + "|ulice| "
            Else
                TxtUlice6.BackColor = Color.White

            End If


            If TxtCp6.Text = "" Then
                TxtCp6.BackColor = Color.Yellow
                zprava = zprava + "|číslo popisné| "
            Else
                TxtCp6.BackColor = Color.White
            End If


            If CmbMesto4.SelectedValue = UID_City_other Then
                CmbMesto4.BackColor = Color.Yellow
                zprava = zprava + "|město| "
            Else
                CmbMesto4.BackColor = Color.White
            End If


            If CmbStat6.SelectedValue = UID_State_other Then
                CmbStat6.BackColor = Color.Yellow
                zprava = zprava + "|stát| "
            Else
                CmbStat6.BackColor = Color.White
            End If


            If TxtCizozemskeCisloPoj6.Text = "" Then
                TxtCizozemskeCisloPoj6.BackColor = Color.Yellow
                zprava = zprava + "|číslo pojištění| "
            Else
                TxtCizozemskeCisloPoj6.BackColor = Color.White
            End If


        End If


        If TxtNazev.Text = "" Then
            TxtNazev.BackColor = Color.Yellow
            zprava = zprava + "|název| "
        Else
            TxtNazev.BackColor = Color.White
        End If


        If TxtUlice4.Text = "" Then
            TxtUlice4.BackColor = Color.Yellow
            zprava = zprava + "|ulice| "
        Else
            TxtUlice4.BackColor = Color.White

        End If


        If TxtCp4.Text = "" Then
            TxtCp4.BackColor = Color.Yellow
            zprava = zprava + "|číslo popisné| "
        Else
            TxtCp4.BackColor = Color.White
        End If


        If CmbMesto3.SelectedValue = UID_City_other Then
            CmbMesto3.BackColor = Color.Yellow
            zprava = zprava + "|město| "
        Else
            CmbMesto3.BackColor = Color.White
        End If


        If CmbStat4.SelectedValue = UID_State_other Then
            CmbStat4.BackColor = Color.Yellow
            zprava = zprava + "|stát| "
        Else
            CmbStat4.BackColor = Color.White
        End If


        If TxtVariabilniSymbol4.Text = "" Then
            TxtVariabilniSymbol4.BackColor = Color.Yellow
            zprava = zprava + "|variabilní symbol| "
        Else
            TxtVariabilniSymbol4.BackColor = Color.White
        End If


        If TxtIC4.Text = "" Then
            TxtIC4.BackColor = Color.Yellow
            zprava = zprava + "|IČ| "
        Else
            TxtIC4.BackColor = Color.White
        End If


        If CmbStatIC4.SelectedValue = UID_State_other Then
            CmbStatIC4.BackColor = Color.Yellow
            zprava = zprava + "|stát který IČ vydal| "
        Else
            CmbStatIC4.BackColor = Color.White
        End If


        If TxtDruhCinnosti4.Text = "" Then
            TxtDruhCinnosti4.BackColor = Color.Yellow
            zprava = zprava + "|druh činnosti| "
        Else
            TxtDruhCinnosti4.BackColor = Color.White
        End If

        If CmbStat3.SelectedValue = UID_State_other Then
            CmbStat3.BackColor = Color.Yellow
            zprava = zprava + "|místo výkonu činnosti| "
        Else
            CmbStat3.BackColor = Color.White

        End If


        ' A zero in either up-down control is treated as an unfilled weekly workload.
        If NudDays.Value = 0 Then
            NudDays.BackColor = Color.Yellow
            zprava = zprava + "|úvazek dní týdně| "
        Else
            NudDays.BackColor = Color.White
        End If

        If NudHours.Value = 0 Then
            NudHours.BackColor = Color.Yellow
            zprava = zprava + "|úvazek hodin týdně| "

        Else
            NudHours.BackColor = Color.White
        End If

        ' Everything below runs only when no check failed. Otherwise, control goes straight to the
        ' error box at the end.
        If zprava = "" Then

            Dim seleste As List(Of State)
            ' Each SelectStateWhereID call takes the code_state of the first row returned. If a
            ' selected ID had no row, index 0 would throw before any file is written.
            seleste = SQLQueries.SelectStateWhereID(db, CInt(CmbStatObcan.SelectedValue)).ToList
            stat_obcanstvi = seleste(0).code_state


            Dim seleste2 As List(Of State)
            seleste2 = SQLQueries.SelectStateWhereID(db, CInt(CmbStatIC4.SelectedValue)).ToList
            stat_ic = seleste2(0).code_state

            Dim seleste3 As List(Of State)
            seleste3 = SQLQueries.SelectStateWhereID(db, CInt(CmbStat4.SelectedValue)).ToList
            stat_zamestnavatele = seleste3(0).code_state


            Dim seleste4 As List(Of State)
            seleste4 = SQLQueries.SelectStateWhereID(db, CInt(CmbStat2.SelectedValue)).ToList
            stat_bydliste = seleste4(0).code_state


            ' Either way, the result is the box's text, with an empty box giving "". The same
            ' pattern is used for the title and the child count below.
            If Not (TxtDalsiPrijmeni2.Text = "") Or Not (TxtDalsiPrijmeni2.Text = Nothing) Then
                dalsi_prijmeni = TxtDalsiPrijmeni2.Text
            Else
                dalsi_prijmeni = ""
            End If

            If Not (TxtTitul1.Text = "") Or Not (TxtTitul1.Text = Nothing) Then
                Titul = TxtTitul1.Text
            Else
                Titul = ""
            End If

            If Not (TxtPocetDeti.Text = "") Or Not (TxtPocetDeti.Text = Nothing) Then
                PocetDeti = TxtPocetDeti.Text
            Else
                PocetDeti = ""
            End If

            ' The "other" state was already rejected above, so here an empty value in practice
            ' comes only from a blank combo text.
            If CmbStat3.SelectedValue = UID_State_other Or CmbStat3.Text = "" Then
                stat_cinnosti = ""

            Else

                Dim seleste5 As List(Of State)
                seleste5 = SQLQueries.SelectStateWhereID(db, CInt(CmbStat3.SelectedValue)).ToList
                stat_cinnosti = seleste5(0).code_state
            End If


            ' The checks above already rejected zero days and zero hours, so when this point is
            ' reached both values are written as text.
            If Not (NudDays.Value = 0) And Not (NudHours.Value = 0) Then
                hodin_tydne = NudHours.Value.ToString
                dni_tydne = NudDays.Value.ToString

            Else
                hodin_tydne = ""
                dni_tydne = ""

            End If


            If Not (NudPrijem.Value = 0) Then
                ' A non-zero income is converted implicitly from the up-down's Decimal value to a
                ' string. Zero becomes an empty attribute.
                prijem = NudPrijem.Value

            Else

                prijem = ""

            End If

            ' Insurer fields are copied only when the block is checked. Otherwise each becomes "",
            ' so the forin element still appears, but with empty attributes.
            If Chcbpojistovna.CheckState = CheckState.Checked Then
                nazev_poj = TxtNazev6.Text
                u2 = TxtUlice6.Text
                cp1 = TxtCp6.Text
                psc3 = TxtPSC5.Text
                cit3 = CmbMesto4.Text
                Dim seleste7 As List(Of State)
                seleste7 = SQLQueries.SelectStateWhereID(db, CInt(CmbStat6.SelectedValue)).ToList
                poj_stat = seleste7(0).code_state
                cis_pojist = TxtCizozemskeCisloPoj6.Text
            Else
                nazev_poj = ""
                u2 = ""
                cp1 = ""
                psc3 = ""
                cit3 = ""
                poj_stat = ""
                cis_pojist = ""
            End If

            ' The second address is copied into the fdr attributes the same way, and becomes empty
            ' strings when ChcbPobyt2 is unchecked.
            If ChcbPobyt2.CheckState = CheckState.Checked Then
                ul1 = TxtUlice3.Text
                cp = TxtCP3.Text
                psc4 = TxtPSC3.Text
                cit = CmbMesto2.Text

            Else
                ul1 = ""
                cp = ""
                psc4 = ""
                cit = ""

            End If


            ' Same rule as above: pension type "0" gives an empty tak attribute. Otherwise the
            ' year has four digits, e.g. 5 March 2024 gives "2024-03-05".
            If TxtDruhDuchodu.Text = "0" Then
                Datum_od = ""
            Else
                Datum_od = DtpDuchod.Value.ToString("yyyy-MM-dd")
            End If

            Dim el As XElement

            ' Embedded expressions become attribute values. An empty string gives an empty
            ' attribute, while an expression that evaluates to Nothing, like the job "to" value,
            ' leaves that attribute out. Spaces are stripped from the birth number, so "12 34"
            ' becomes "1234". Dates use the yyyy-MM-dd format.
            el = <PRIHL>
                     <employee dep=<%= CmbOssz.SelectedValue.ToString %> act="1" fro="" dat=<%= Now.ToString("yyyy-MM-dd") %>>
                         <client bno=<%= TxtRC1.Text.Replace(" ", "") %>>
                             <name sur=<%= TxtPrijmeni1.Text %> ona=<%= dalsi_prijmeni %> fir=<%= TxtJmeno1.Text %> tit=<%= Titul %>></name>
                             <birth dat=<%= DtpNarozeni.Value.ToString("yyyy-MM-dd") %> nam=<%= TxtRodnePrijmeni2.Text %> cit=<%= CmbMNarozeni.Text %>></birth>
                             <stat mal=<%= TxtPohlavi.Text %> sta=<%= TxtRodStav2.Text %> cnt=<%= stat_obcanstvi %> chl=<%= PocetDeti %>></stat>
                             <adr str=<%= TxtUlice2.Text %> num=<%= TxtCP2.Text %> pnu=<%= TxtPSC2.Text %> cit=<%= CmbMesto.Text %> cnt=<%= stat_bydliste %>></adr>
                             <fdr str=<%= ul1 %> num=<%= cp %> pnu=<%= psc4 %> cit=<%= cit %>></fdr>
                         </client>
                         <comp vs=<%= TxtVariabilniSymbol4.Text %> id=<%= TxtIC4.Text %> cni=<%= stat_ic %> nam=<%= TxtNazev.Text %> str=<%= TxtUlice4.Text %> num=<%= TxtCp4.Text %> pnu=<%= TxtPSC4.Text %> cit=<%= CmbMesto3.Text %> cnt=<%= stat_zamestnavatele %>/>
                         <job fro=<%= DtmVstupDoZ.Value.ToString("yyyy-MM-dd") %> to=<%= Nothing %> rel=<%= TxtDruhCinnosti4.Text %> per=<%= stat_cinnosti %> tim=<%= hodin_tydne %> day=<%= dni_tydne %> ear=<%= prijem %>></job>
                         <forin nam=<%= nazev_poj %> str=<%= u2 %> num=<%= cp1 %> pnu=<%= psc3 %> cit=<%= cit3 %> cnt=<%= poj_stat %> id=<%= cis_pojist %>></forin>
                         <pens typ=<%= TxtDruhDuchodu.Text %> tak=<%= Datum_od %>></pens>
                     </employee>
                 </PRIHL>

            ' The unsigned XML is written to a relative path, which resolves against the process's
            ' current directory, and is overwritten on each submission.
            el.Save("datovaVetev.xml")

            Dim spravce As New CAPICOM.Store
            Dim podepsano As New CAPICOM.SignedData
            Dim podepisujiciOsobaStat As New CAPICOM.Signer
            Dim prijemce As New CAPICOM.Signer
            ' The signer certificate and the recipient certificate are matched by the serial
            ' number texts shown in Label1 and Label2.
            Dim serial As String = Label1.Text
            Dim serialserver As String = Label2.Text
            spravce.Open(CAPICOM.CAPICOM_STORE_LOCATION.CAPICOM_CURRENT_USER_STORE, "My", CAPICOM.CAPICOM_STORE_OPEN_MODE.CAPICOM_STORE_OPEN_READ_ONLY)

            Dim certikat As CAPICOM.Certificate
            ' Every certificate in the current user's "My" store is checked. If no serial matches,
            ' the matching Signer keeps no certificate. Because of the ElseIf, a certificate whose
            ' serial equals both labels is used only as the signer.
            For Each certikat In spravce.Certificates
                If certikat.SerialNumber = serial Then
                    podepisujiciOsobaStat.Certificate = certikat
                ElseIf certikat.SerialNumber = serialserver Then
                    prijemce.Certificate = certikat
                End If
            Next

            ' The signed content and the encrypted content, set further down, are both the same
            ' el.ToString text, so the signature covers exactly what is encrypted.
            podepsano.Content = el.ToString
            ' Passing True asks for a detached signature, so the returned string holds only the
            ' signature and not the content. The content travels separately in the encrypted Body.
            Dim podpisSprava As String = podepsano.Sign(podepisujiciOsobaStat, True)

            Dim prijemcoveSprav As New CAPICOM.EnvelopedData
            ' The envelope is set to use 3DES at CAPICOM's maximum key length, and it is encrypted
            ' for the single recipient certificate added below.
            prijemcoveSprav.Algorithm.KeyLength = CAPICOM.CAPICOM_ENCRYPTION_KEY_LENGTH.CAPICOM_ENCRYPTION_KEY_LENGTH_MAXIMUM
            prijemcoveSprav.Algorithm.Name = CAPICOM.CAPICOM_ENCRYPTION_ALGORITHM.CAPICOM_ENCRYPTION_ALGORITHM_3DES
            prijemcoveSprav.Content = el.ToString
            prijemcoveSprav.Recipients.Add(prijemce.Certificate)

            ' The encrypted envelope is Base64-encoded so that it can be embedded as text in the
            ' Body element below.
            Dim spravaEncrypt As String = prijemcoveSprav.Encrypt(CAPICOM.CAPICOM_ENCODING_TYPE.CAPICOM_ENCODE_BASE64)

            ' doc is a form-level field rather than a local, so the finished envelope stays
            ' available after this handler returns. The Key element repeats the variable symbol,
            ' the detached signature goes in the inner Header, and the encrypted data goes in the
            ' inner Body.
            doc = <?xml version="1.0" encoding="utf-8"?>
                  <GovTalkMessage xmlns="http://www.govtalk.gov.uk/CM/envelope">

                      <EnvelopeVersion>2.0</EnvelopeVersion>

                      <Header>
                          <MessageDetails>
                              <Class>CSSZ_PRIHL</Class>
                              <Qualifier>request</Qualifier>
                              <Function>submit</Function>
                              <CorrelationID/>
                              <Transformation>XML</Transformation>
                              <GatewayTest>1</GatewayTest>
                              <GatewayTimestamp></GatewayTimestamp>
                          </MessageDetails>
                          <SenderDetails>
                              <IDAuthentication>
                                  <SenderID>YOUR_SENDER_ID</SenderID>
                                  <Authentication>
                                      <Method>clear</Method>
                                      <Value>YOUR_AUTHENTICATION_VALUE</Value>
                                  </Authentication>
                              </IDAuthentication>
                          </SenderDetails>
                      </Header>

                      <GovTalkDetails>

                          <Keys>
                              <Key Type="vars"><%= TxtVariabilniSymbol4.Text %></Key>
                          </Keys>

                      </GovTalkDetails>

                      <Body>
                          <Message version="1.1" xmlns="http://www.cssz.cz/XMLSchema/envelope">

                              <Header>


                                  <Signature xmlns:dt="urn:schemas-microsoft-com:datatypes" dt:dt="bin.base64"><%= podpisSprava %></Signature>

                                  <Vendor productName="BP" version="1.0"/>

                              </Header>


                              <Body encrypted="yes" contentEncoding="raw" xmlns:dt="urn:schemas-microsoft-com:datatypes" dt:dt="bin.base64"><%= spravaEncrypt %></Body>
                          </Message>
                      </Body>
                  </GovTalkMessage>

            ' The full envelope is saved to a relative path and replaced on each run, in the same
            ' way as the unsigned data file.
            doc.Save("test.xml")

            ' Button3's Click handler is raised only after doc has been assigned and saved, so it
            ' runs with this envelope already in place.
            Button3.PerformClick()


        Else
            ' The message lists every failed field label, in the order the checks ran, in one
            ' error box. No file is written in this case.
            MessageBox.Show("Vyplňte tato prázdná pole: " + zprava, "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

    End Sub

End Class
