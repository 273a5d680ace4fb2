''' <summary>The jobs on the database: PKNP's lists, picking rows, adding cities, states and employees.</summary>
Public Class DatabaseTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    Private Shared Function OpenPknp() As PKNP
        Ui.Run(Sub() MyProject.Forms.Main.PřihláškaKNemocenskémuPojištěníToolStripMenuItem.PerformClick())
        Return Ui.Forms.PKNP
    End Function

    <Fact>
    Public Sub OpeningPknpFillsEveryList()
        Dim form As PKNP = OpenPknp()
        Ui.Run(Sub()
                   For Each combo As ComboBox In {form.CmbEmploye, form.CmbZamestnavatel, form.CmbPojistovna, form.CmbMesto, form.CmbMNarozeni, form.CmbStat2, form.CmbStatObcan, form.CmbOssz, form.CmbPohlavi2, form.CmBRodStav2, form.CmbDCinnosti4, form.CmbDruhDuchodu5}
                       Assert.True(combo.Items.Count > 0, combo.Name & " is empty")
                   Next
               End Sub)
    End Sub
End Class
