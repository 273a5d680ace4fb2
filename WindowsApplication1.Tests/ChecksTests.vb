''' <summary>The birth number dialog and check, and the IČ check, as PKNP uses them.</summary>
Public Class ChecksTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    <Fact>
    Public Sub FocusingTheBirthNumberTakesAValidNumberAndRefusesAWrongOne()
        Dim form As PKNP = DatabaseTests.OpenPknp()
        Ui.Start(Sub() Ui.RaiseFocus(form.TxtRC1, "OnGotFocus"))
        Dim dialog As Rodne_cislo = Ui.WaitFor(Of Rodne_cislo)()
        Ui.Run(Sub() dialog.TxtRC.Text = "800315/1234")
        Ui.Start(Sub() dialog.OK_Button.PerformClick())
        Assert.Equal("Rodné číslo není platné.", Ui.Answer(DialogResult.OK))
        Ui.Run(Sub()
                   Assert.True(dialog.Visible)
                   dialog.TxtRC.Text = "8003151233"
                   dialog.OK_Button.PerformClick()
               End Sub)
        Ui.Run(Sub()
                   Assert.False(dialog.Visible)
                   Assert.Equal("800 315 1233", form.TxtRC1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LeavingAWrongBirthNumberOpensTheDialog()
        Dim form As PKNP = DatabaseTests.OpenPknp()
        Ui.Start(Sub()
                     form.TxtRC1.Text = "123 456 7890"
                     Ui.RaiseFocus(form.TxtRC1, "OnLostFocus")
                 End Sub)
        Dim dialog As Rodne_cislo = Ui.WaitFor(Of Rodne_cislo)()
        Ui.Run(Sub() dialog.Cancel_Button.PerformClick())
        Assert.Equal(DialogResult.Cancel, Ui.Run(Function() dialog.DialogResult))
    End Sub

    <Fact>
    Public Sub LeavingAWrongICClearsItAndAValidOneStays()
        Dim form As PKNP = DatabaseTests.OpenPknp()
        Ui.Run(Sub()
                   form.TxtIC4.Text = "25596642"
                   Ui.RaiseFocus(form.TxtIC4, "OnLostFocus")
                   Assert.Equal("", form.TxtIC4.Text)
                   form.TxtIC4.Text = "25596641"
                   Ui.RaiseFocus(form.TxtIC4, "OnLostFocus")
                   Assert.Equal("25596641", form.TxtIC4.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub BirthNumberRules()
        Assert.True(kontrola_RC("8003151233"))
        Assert.True(kontrola_RC("800 315 1233"))
        ' A slash is refused: the saves take the number with its spaces removed only.
        Assert.False(kontrola_RC("800315/1233"))
        Assert.False(kontrola_RC("8003151234"))
        ' Women's months carry 50; from 2004 men's carry 20 and women's 70, but not before.
        Assert.True(kontrola_RC("8557224005"))
        Assert.True(kontrola_RC("0523100006"))
        Assert.True(kontrola_RC("0573100000"))
        Assert.False(kontrola_RC("8523100003"))
        ' Nine digits only before 1954.
        Assert.True(kontrola_RC("520101123"))
        Assert.False(kontrola_RC("540101123"))
        ' The first nine digits leave 10 and the last digit is 0.
        Assert.True(kontrola_RC("8003150090"))
        ' 30 February does not exist.
        Assert.False(kontrola_RC("8002300009"))
        Assert.False(kontrola_RC("XXX XXX XXXX"))
    End Sub

    <Fact>
    Public Sub ICRules()
        Dim functions As New Functions
        Assert.True(functions.kontrola_IC("25596641"))
        Assert.False(functions.kontrola_IC("25596642"))
        ' A remainder of 0 gives the check digit 1, a remainder of 1 gives 0.
        Assert.True(functions.kontrola_IC("10000071"))
        Assert.True(functions.kontrola_IC("10000020"))
        Assert.False(functions.kontrola_IC("1000002"))
        Assert.False(functions.kontrola_IC(""))
    End Sub
End Class
