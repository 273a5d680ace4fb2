' Fills a list from the current user's personal "My" certificate store through CAPICOM, showing
' the CN part of each subject and its serial number. The caller must set the form caption to one
' of two exact texts before showing it, because the select handler picks its branch by that
' caption and does nothing for any other. Both branches copy the serial number into a label on
' PKNP and the name into a label on Vypis, then trigger a button on PKNP.
Imports CAPICOM

Public Class Certificates
    Private Sub Certificates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListView1.Items.Clear()
        Dim jmeno As String
        Dim Q As Integer
        Dim poziceCN As Integer
        Dim delka As Integer
        Dim store As New Store
        Dim cert As Certificate
        Dim CertInfo As ICertificate2
        store.Open(CAPICOM_STORE_LOCATION.CAPICOM_CURRENT_USER_STORE, "My", CAPICOM_STORE_OPEN_MODE.CAPICOM_STORE_OPEN_READ_ONLY)
        For Each cert In store.Certificates
            CertInfo = cert
            jmeno = CertInfo.SubjectName.ToString
            ' Example: for "CN=Test, O=Org", poziceCN is 0 and the comma is at 7, so delka = 7 - 0
            ' - 3 = 4 and Substring(3, 4) yields "Test".
            poziceCN = jmeno.IndexOf("CN=")
            Q = jmeno.IndexOf(",", poziceCN)
            ' When CN is the last component, there is no comma after it, so the name runs to the
            ' end of the string.
            If Q < 0 Then Q = jmeno.Length
            delka = Q - poziceCN - 3
            Dim NormalJmeno As String = jmeno.Substring(poziceCN + 3, delka)
            Dim listcertifikat As ListViewItem = ListView1.Items.Add(NormalJmeno, 0)
            listcertifikat.SubItems.Add(CertInfo.SerialNumber.ToString)
        Next
    End Sub

    Private Sub BtnZavrit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnZavrit.Click
        Me.Close()
    End Sub

    Private Sub BtnVybrat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVybrat.Click
        If ListView1.SelectedItems.Count = 0 Then
            MessageBox.Show("Musíte vybrat jeden z certifikátů", "Není vybrán žádný certifikát", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Me.Text = "Certifikát pro digitální podpis" Then
            ' SubItems(1) is the serial number added during load, and SubItems(0) is the CN name.
            PKNP.Label1.Text = ListView1.SelectedItems(0).SubItems(1).Text
            Vypis.Label4.Text = ListView1.SelectedItems(0).Text
            ' Mono disables the other forms while this dialog is modal, and PerformClick does
            ' nothing on a disabled form, so PKNP is enabled for the click.
            Dim enabled As Boolean = PKNP.Enabled
            PKNP.Enabled = True
            PKNP.Button4.PerformClick()
            ' The previous enabled state is restored, and this dialog stays open.
            PKNP.Enabled = enabled
            Exit Sub
        End If
        If Me.Text = "Certifikát pro šifrování zprávy" Then
            PKNP.Label2.Text = ListView1.SelectedItems(0).SubItems(1).Text
            Vypis.Label5.Text = ListView1.SelectedItems(0).Text
            ' Unlike the signing branch, the state is not restored, and the dialog closes after
            ' the click.
            PKNP.Enabled = True
            PKNP.BtnOdeslat.PerformClick()
            Me.Close()
            Exit Sub
        End If
    End Sub
End Class
