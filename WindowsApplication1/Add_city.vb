''' <summary>
''' A dialog for adding a city under a chosen postal code and state. On load it fills the state and
''' postal code lists and preselects the default state. OK looks for a matching city, asks for
''' confirmation, and inserts the new row through PKNP's cities table adapter. A postal code added
''' through Add_ZippCode is picked up the next time the postal code list gets focus.
''' </summary>
Public Class Add_city

    Dim db = New DataClasses1DataContext
    Dim ID_stateCR As Integer
    Dim NewZippCode As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Dim NewCity As String = TxtNewMesto.Text
        Dim msg As MsgBoxResult
        ' The postal code combo's SelectedValue is an ID, so SelectZippCode turns it into the code
        ' itself and the first result is used. A result of 0 means no city with that code, name
        ' and state exists.
        Dim CityExist As Integer = SQLQueries.SelectCityWhereIDCity(db, SQLQueries.SelectZippCode(db, CmbZippCode.SelectedValue).ToArray(0), NewCity, CmbState.SelectedValue)
        Dim ID_newCity As Integer = SQLQueries.SelectFromCity(db) + 1

        If CityExist = 0 Then
            msg = MessageBox.Show(String.Format(My.Resources.MsgBox_AddCity, NewCity, SQLQueries.SelectZippCode(db, CmbZippCode.SelectedValue).ToArray(0)), String.Format(My.Resources.Title_addCity), MessageBoxButtons.OKCancel, MessageBoxIcon.Question) ' prida nove mesto
        Else
            MsgBox(String.Format(My.Resources.MsgBox_ExistingCity, NewCity, SQLQueries.SelectZippCode(db, CmbZippCode.SelectedValue).ToArray(0)), MsgBoxStyle.Critical, String.Format(My.Resources.Title_addCity2))
            ' On a modal form, setting DialogResult closes the dialog, so a duplicate ends it
            ' without inserting anything.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        End If

        ' MessageBox.Show returns a DialogResult, and its OK value equals MsgBoxResult.Ok, so this
        ' test works. On Cancel the dialog stays open for editing.
        If msg = MsgBoxResult.Ok Then
            PKNP.CitiesTableAdapter.Insert(CmbZippCode.SelectedValue, NewCity, CmbState.SelectedValue)
            PKNP.CitiesTableAdapter.Connection.Close()
        Else
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub Add_city_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RBtCr.Checked = True
        Me.StatesTableAdapter.Fill(Me.BradeDex.States)
        StatesTableAdapter.Connection.Close()
        Me.ZippCodesTableAdapter.Fill(Me.BradeDex.ZippCodes)
        ZippCodesTableAdapter.Connection.Close()
        ' The ID found here is reused by RBtOther_CheckedChanged to restore the default state.
        ID_stateCR = SQLQueries.SelectID_StateCR(db).ToArray(0)
        CmbState.SelectedValue = ID_stateCR
        ' Under Mono the postal code shown must be taken as the selection, as under .NET.
        CmbZippCode.SelectedIndex = ZippCodesBindingSource.Position
        Me.Width = 419
    End Sub

    Private Sub RBtOther_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtOther.CheckedChanged
        ' The "other" option widens the form from 419 to 579. Turning it off narrows the form
        ' again and resets the state to the default.
        If RBtOther.Checked = True Then
            Me.Width = 579
        Else
            Me.Width = 419
            CmbState.SelectedValue = ID_stateCR
        End If
    End Sub


    Private Sub BtnAddZippCoce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddZippCoce.Click
        Add_ZippCode.ShowDialog()
    End Sub

    Private Sub CmbZippCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbZippCode.GotFocus
        ' On the first focus after an OK from Add_ZippCode the list is read again and the newest
        ' postal code, the one with the highest ID, is selected.
        If Add_ZippCode.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.ZippCodesTableAdapter.Fill(Me.BradeDex.ZippCodes)
            ZippCodesTableAdapter.Connection.Close()
            CmbZippCode.SelectedValue = SQLQueries.SelectID_ZippCodeMax(db)
            ' Setting Abort here means the list is refilled only once for each OK from
            ' Add_ZippCode.
            Add_ZippCode.DialogResult = Windows.Forms.DialogResult.Abort
        End If
    End Sub
End Class
