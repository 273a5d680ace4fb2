''' <summary>
''' Adds a state with its code. OK rejects empty fields, checks the name through SQLQueries on the
''' form's data context, and after confirmation inserts a row through the table adapter held by
''' PKNP, with an ID one above the current maximum. The form closes with OK only after a confirmed
''' insert. Every other path leaves it open.
''' </summary>
Public Class Add_state
    Dim db As New DataClasses1DataContext

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim MaxIDstate As Integer

        Dim Ano_Ne As MsgBoxResult

        Dim strState As Integer = SQLQueries.SelectStateWhereState(db, TxtNewState.Text)


        ' If a field is empty, Ano_Ne stays 0, so the check below exits and the form stays open
        ' for correction.
        If TxtNewState.Text = "" Or Txtkod.Text = "" Then
            MessageBox.Show(My.Resources.MsgBox_NoData, My.Resources.TitleMsg_NoData, MessageBoxButtons.OK, MessageBoxIcon.Error)


        ElseIf strState = Nothing = True Then
            Ano_Ne = MessageBox.Show(String.Format(My.Resources.MsgBox_AddState, TxtNewState.Text), _
                           String.Format(My.Resources.Title_addState), MessageBoxButtons.OKCancel, MessageBoxIcon.Question)


        Else
            MessageBox.Show(String.Format(My.Resources.MsgBox_ExistingState, TxtNewState.Text), _
                                        String.Format(My.Resources.Title_addStateErr), MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub
        End If
        If Ano_Ne = MsgBoxResult.Ok Then
            ' The maximum is read only after confirmation. With a maximum of 7, the new state gets
            ' ID 8.
            MaxIDstate = SQLQueries.ID_StateMaxTStates(db)

            'A INSERT STATE
            PKNP.StatesTableAdapter.Insert(1 + MaxIDstate, (TxtNewState.Text), (Txtkod.Text))
            'Close the connection, NECESSARY!
            PKNP.StatesTableAdapter.Connection.Close()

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

End Class
