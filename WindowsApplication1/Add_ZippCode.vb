''' <summary>
''' Adds a ZIP code. OK counts matching ZIP codes through SQLQueries using the form's data context,
''' and inserts a row with an ID one above the current maximum only when the count is zero and the
''' user confirms. The form closes with an OK result on every path through the OK handler.
''' </summary>
Public Class Add_ZippCode
    Dim db As New DataClasses1DataContext

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        Dim Ano_Ne As MsgBoxResult

        Dim intZippCode As Integer = SQLQueries.SelectZippCodeWhereZippCodeCount(db, TxtZippCode.Text)
        Dim MaxIDzippCode As Integer
        MaxIDzippCode = SQLQueries.SelectID_ZippCodeMax(db)


        ' Nothing for an Integer is 0, so this branch runs only when no matching ZIP code was
        ' counted.
        If intZippCode = Nothing = True Then
            Ano_Ne = MessageBox.Show(String.Format(My.Resources.MsgBox_AddZippCode, TxtZippCode.Text), _
                                    String.Format(My.Resources.TitleInputBox_AddZippCode), MessageBoxButtons.OKCancel, MessageBoxIcon.Question)

        Else
            MessageBox.Show(String.Format(My.Resources.MsgBox_ExistingZippCode, TxtZippCode.Text), _
                                        String.Format(My.Resources.Title_addZippCodeErr), MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If

        ' After the duplicate message, Ano_Ne keeps its default 0, which is not Ok (1), so nothing
        ' is inserted.
        If Ano_Ne = MsgBoxResult.Ok Then
            'A INSERT ZIP CODE
            Me.ZippCodesTableAdapter.Insert(MaxIDzippCode + 1, TxtZippCode.Text)
            'Close the connection, NECESSARY!
            Me.ZippCodesTableAdapter.Connection.Close()
        End If

        Add_city.CmbZippCode.Focus()

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


End Class
