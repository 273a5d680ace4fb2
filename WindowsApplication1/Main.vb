' Main window whose menu opens the PKNP form, blanks the text of that form's top-level controls,
' and closes the application after clearing connection pools.
Imports System.Data.SqlClient
Public Class Main
    'inicializace oken
    Private Sub PřihláškaKNemocenskémuPojištěníToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PřihláškaKNemocenskémuPojištěníToolStripMenuItem.Click
        PKNP.Show()

    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
    Private Sub KonecToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KonecToolStripMenuItem.Click
        ' Clears every SqlClient connection pool before closing, so idle pooled connections are
        ' discarded.
        SqlConnection.ClearAllPools()
        Me.Close()
    End Sub


    Private Sub VymazatVšeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VymazatVšeToolStripMenuItem.Click
        Dim ctrl As Control
        ' Only PKNP's direct child controls are visited, so controls nested inside panels or group
        ' boxes keep their text.
        For Each ctrl In PKNP.Controls
            ctrl.Text = ""
            ctrl.Refresh()
        Next
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub
End Class
