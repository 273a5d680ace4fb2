''' <summary>
''' Lets the user pick an insurance company from a grid and hand it to the PKNP form. Load fills the
''' zip code, state, city and insurance company tables of the BradeDex dataset. Clicking a cell in
''' the "Vybrat" column copies that row's first cell into PKNP.TxtNazev6, checks PKNP.Chcbpojistovna
''' and closes. Toolbar handlers refill the company table with other adapter queries.
''' </summary>
Public Class In_company

#Region "Form"

    Private Sub In_company_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ZippCodesTableAdapter.Fill(Me.BradeDex.ZippCodes)
        Me.StatesTableAdapter.Fill(Me.BradeDex.States)
        Me.CitiesTableAdapter.Fill(Me.BradeDex.Cities)
        Me.InsuranceCompanyTableAdapter.Fill(Me.BradeDex.InsuranceCompany)
        ' Neither closing path below changes this, so a caller reading DialogResult gets Abort
        ' whether or not a company was picked.
        Me.DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

#End Region

#Region "Klávesy"

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

#End Region

#Region "Grid"
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim senderGrid As System.Windows.Forms.DataGridView = CType(sender, DataGridView)

        ' Header clicks give a row or column index of -1, so both must be non-negative before
        ' indexing. The column is matched by name, but the copied values are read by position.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso senderGrid.Columns(e.ColumnIndex).Name = "Vybrat" Then
            Dim id_company_in As Integer = senderGrid.Rows(e.RowIndex).Cells(1).Value
            PKNP.Chcbpojistovna.CheckState = CheckState.Checked
            PKNP.TxtNazev6.Text = senderGrid.Rows(e.RowIndex).Cells(0).Value
            Me.Close()
        End If

    End Sub

    Private Sub FillByToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.InsuranceCompanyTableAdapter.FillBy(Me.BradeDex.InsuranceCompany)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub FillBy1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.InsuranceCompanyTableAdapter.FillBy1(Me.BradeDex.InsuranceCompany)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Any failure of the query is shown as a message box and the form stays open.
    ''' </summary>
    Private Sub FillBy1ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillBy1ToolStripButton1.Click
        Try
            Me.InsuranceCompanyTableAdapter.FillBy1(Me.BradeDex.InsuranceCompany)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub
#End Region
End Class
