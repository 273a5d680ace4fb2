Public Class Rodne_cislo

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' A wrong number is refused and the dialog stays open for another try.
        If Not kontrola_RC(TxtRC.Text) Then
            MessageBox.Show("Rodné číslo není platné.", "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The field shows the number grouped as "XXX XXX XXXX".
        Dim cislo As String = TxtRC.Text.Replace(" ", "")
        PKNP.TxtRC1.Text = cislo.Substring(0, 3) & " " & cislo.Substring(3, 3) & " " & cislo.Substring(6)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
