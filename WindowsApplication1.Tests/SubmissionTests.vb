Imports System.Diagnostics
Imports System.IO
Imports System.Threading

''' <summary>Signing, encrypting and sending the application through the certificate list and the status window.</summary>
Public Class SubmissionTests
    Implements IDisposable

    ''' <summary>
    ''' Closes every window after each test, including the status window and certificate list this
    ''' flow leaves open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    ''' <summary>PKNP filled from an existing employee and employer.</summary>
    Private Shared Function FilledPknp() As PKNP
        ' Employee 1 and employer 1 fill every field a submission needs; the birth number and IČ
        ' later found in the sent data come from these rows.
        Dim form As PKNP = DatabaseTests.OpenPknp()
        Ui.Run(Sub()
                   form.CmbEmploye.SelectedValue = 1
                   form.CmbZamestnavatel.SelectedValue = 1
               End Sub)
        Return form
    End Function

    ''' <summary>Selects the certificate made in stubs/certificates under that file name, by its serial number.</summary>
    Private Shared Function Pick(ByVal list As Certificates, ByVal file As String) As String
        ' The serial is read from the certificate file on the test thread; the list shows each
        ' certificate's serial in its second column, and Single fails if none or two rows carry
        ' it.
        Dim serial As String = New Security.Cryptography.X509Certificates.X509Certificate2(Path.Combine(StandIns.Root, "stubs", "certificates", file)).SerialNumber
        Return Ui.Run(Function()
                          Dim item As ListViewItem = list.ListView1.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = serial)
                          ' Other selections are cleared first so only this item is selected.
                          list.ListView1.SelectedItems.Clear()
                          item.Selected = True
                          Return item.Text
                      End Function)
    End Function

    Private Shared Function Steps() As String()
        ' Reads the status window's lines, in order, through its default instance on the UI
        ' thread.
        Return Ui.Run(Function() MyProject.Forms.Vypis.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
    End Function

    ''' <summary>Waits until the status window shows that line.</summary>
    Private Shared Function WaitForStep(ByVal text As String) As String()
        Dim watch As Stopwatch = Stopwatch.StartNew()
        ' Polls every 200 ms for up to 30 seconds while the submission reports its steps; the
        ' whole list is returned so callers can check the order.
        While watch.Elapsed.TotalSeconds < 30
            Dim shown As String() = Steps()
            If shown.Contains(text) Then Return shown
            Thread.Sleep(200)
        End While
        ' On timeout the message carries every line shown so far.
        Throw New TimeoutException("The status window shows only: " & String.Join(" / ", Steps()))
    End Function

    <Fact>
    Public Sub SigningOpensTheStatusWindowAndTheCertificatesOfTheStore()
        Dim form As PKNP = FilledPknp()
        ' Button1 starts the signing and opens the status window and the certificate list; the
        ' click is started without waiting and the list awaited by type.
        Ui.Start(Sub() form.Button1.PerformClick())
        Dim list As Certificates = Ui.WaitFor(Of Certificates)()
        Ui.Run(Sub()
                   Assert.True(MyProject.Forms.Vypis.Visible)
                   Assert.Equal("Certifikát pro digitální podpis", list.Text)
                   Dim names As String() = list.ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                   Assert.Contains("Jan Novák", names)
                   Assert.Contains("ČSSZ podatelna", names)
                   ' The serial column holds uppercase hexadecimal digits only.
                   Assert.Matches("^[0-9A-F]+$", list.ListView1.Items(0).SubItems(1).Text)
               End Sub)
        Ui.Run(Sub() list.BtnZavrit.PerformClick())
        Assert.False(Ui.Run(Function() list.Visible))
    End Sub

    <Fact>
    Public Sub ChoosingNoCertificateIsRefused()
        Dim form As PKNP = FilledPknp()
        Ui.Start(Sub() form.Button1.PerformClick())
        Dim list As Certificates = Ui.WaitFor(Of Certificates)()
        ' With nothing selected, Vybrat shows a message and leaves the list open for another try.
        Ui.Start(Sub() list.BtnVybrat.PerformClick())
        Assert.Equal("Musíte vybrat jeden z certifikátů", Ui.Answer(DialogResult.OK))
        Assert.True(Ui.Run(Function() list.Visible))
    End Sub

    <Fact>
    Public Sub SigningAndEncryptingSendsTheApplicationToItsEnd()
        Dim form As PKNP = FilledPknp()
        Ui.Run(Sub()
                   ' A temporary stay address, a foreign insurer number and a pension type with
                   ' its date are filled so those parts appear in the sent data.
                   form.ChcbPobyt2.Checked = True
                   form.TxtUlice3.Text = "Krátká"
                   form.TxtCP3.Text = "8"
                   form.CmbMesto2.SelectedValue = 3
                   form.Chcbpojistovna.Checked = True
                   form.TxtCizozemskeCisloPoj6.Text = "SK123456"
                   form.CmbDruhDuchodu5.SelectedValue = "S"
                   form.DtpDuchod.Value = New Date(2020, 9, 1)
               End Sub)
        Ui.Start(Sub() form.Button1.PerformClick())
        Dim list As Certificates = Ui.WaitFor(Of Certificates)()
        ' One list window serves both steps: the first pick signs with the user's certificate,
        ' then the title changes and the second pick names the gateway's certificate for
        ' encryption.
        Pick(list, "user.crt")
        Ui.Run(Sub() list.BtnVybrat.PerformClick())
        Assert.Equal("Certifikát pro šifrování zprávy", Ui.Run(Function() list.Text))
        Pick(list, "gateway.crt")
        Ui.Run(Sub() list.BtnVybrat.PerformClick())
        Dim shown As String() = WaitForStep("Podání zakončeno")
        ' The exact lines and their order are checked, the busy line twice, ending with the
        ' gateway accepting the message.
        Assert.Equal({"Posílání zprávy", "Aplikace EP je zaneprázdněna - příjem zprávy", "Aplikace EP je zaneprázdněna - příjem zprávy", "Aplikace EP přijala zprávu ke zpracování", "Podání zakončeno"}, shown)
        Ui.Run(Sub()
                   Assert.False(list.Visible)
                   ' Label4 and Label5 show the signer's and the recipient's certificate names.
                   Assert.Equal("Jan Novák", MyProject.Forms.Vypis.Label4.Text)
                   Assert.Equal("ČSSZ podatelna", MyProject.Forms.Vypis.Label5.Text)
                   Assert.NotEqual("", MyProject.Forms.Vypis.Label7.Text)
                   Assert.True(MyProject.Forms.Vypis.Button1.Enabled)
               End Sub)
        ' The data branch is written to datovaVetev.xml in the working directory; it carries
        ' employee 1's birth number, employer 1's IČ and the pension date 1 September 2020 as
        ' 2020-09-01.
        Dim data As XElement = XElement.Load("datovaVetev.xml")
        Assert.Equal("101", data.<employee>.@dep)
        Assert.Equal("8003151233", data.<employee>.<client>.@bno)
        Assert.Equal("25596641", data.<employee>.<comp>.@id)
        Assert.Equal("CZ", data.<employee>.<job>.@per)
        Assert.Equal("Ostrava", data.<employee>.<client>.<fdr>.@cit)
        Assert.Equal("Bratislava", data.<employee>.<forin>.@cit)
        Assert.Equal("2020-09-01", data.<employee>.<pens>.@tak)
        Assert.True(File.Exists("test.xml"))
    End Sub

    ''' <summary>Puts the certificate of another recipient into the store My.</summary>
    Private Shared Sub AddOtherRecipient()
        ' Makes a self-signed certificate for a different recipient only if other.crt is missing,
        ' then adds it to the store My with certmgr, run in the certificates folder so Pick finds
        ' the file there.
        Dim script As String = "[ -f other.crt ] || openssl req -x509 -newkey rsa:2048 -nodes -utf8 -subj '/CN=Jiný příjemce' -keyout other.key -out other.crt 2>/dev/null; certmgr -add -c My other.crt"
        Dim info As New ProcessStartInfo("bash", "-c """ & script & """") With {.WorkingDirectory = Path.Combine(StandIns.Root, "stubs", "certificates"), .UseShellExecute = False, .RedirectStandardOutput = True}
        Process.Start(info).WaitForExit()
    End Sub

    <Fact>
    Public Sub AMessageTheGatewayCannotDecryptShowsTheErrorDescription()
        AddOtherRecipient()
        Dim form As PKNP = FilledPknp()
        ' Button5 opens the same certificate list as Button1.
        Ui.Start(Sub() form.Button5.PerformClick())
        Dim list As Certificates = Ui.WaitFor(Of Certificates)()
        Pick(list, "user.crt")
        Ui.Run(Sub() list.BtnVybrat.PerformClick())
        Pick(list, "other.crt")
        Ui.Run(Sub() list.BtnVybrat.PerformClick())
        Dim shown As String() = WaitForStep("Podání zakončeno")
        Assert.Contains("Chyba: Tělo zprávy nelze dešifrovat certifikátem podatelny", shown)
    End Sub

    <Fact>
    Public Sub AMissingFieldIsNamedAndNothingIsSent()
        Dim form As PKNP = FilledPknp()
        Ui.Run(Sub() form.TxtNazev.Text = "")
        Ui.Start(Sub() form.BtnOdeslat.PerformClick())
        ' Sending with the employer name empty names that field and stops before polling starts,
        ' so the poll timer stays off.
        Assert.Equal("Vyplňte tato prázdná pole: |název| ", Ui.Answer(DialogResult.OK))
        Assert.False(Ui.Run(Function() form.TmrPollInterval.Enabled))
    End Sub
End Class
