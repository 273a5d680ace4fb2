Imports System.Reflection

''' <summary>The program's start: My.Application makes Main its main form; Soubor > Zavřít closes it.</summary>
Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsWithMainAndZavritClosesIt()
        ' The protected OnCreateMainForm is called by reflection on the UI thread, the step the
        ' application framework takes at start, and it sets MainForm to Main.
        Ui.Run(Sub()
                   Dim application As New MyApplication()
                   GetType(MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(application, Nothing)
                   Dim form As Main = CType(GetType(MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(application), Main)
                   form.Show()
                   Assert.Equal("Form1", form.Text)
                   Assert.Equal({"Soubor", "Úpravy"}, form.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
                   ' Konec is the Soubor menu's close item; clicking it must dispose the main
                   ' form.
                   form.KonecToolStripMenuItem.PerformClick()
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub
End Class
