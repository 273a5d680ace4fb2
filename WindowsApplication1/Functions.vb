Imports System.Net
Imports System.Text

''' <summary>
''' The checks and the transfer that PKNP uses: the IČ check and the sending of a GovTalk message.
''' </summary>
Public Class Functions

    ''' <summary>
    ''' Posts the document as XML to the URL and returns the answer's text. A failed request gives
    ''' an element whose text is "error", which the caller checks for.
    ''' </summary>
    Public Function send(ByVal URL As String, ByVal document As XDocument) As String
        Try
            Using client As New WebClient
                client.Encoding = Encoding.UTF8
                client.Headers(HttpRequestHeader.ContentType) = "text/xml; charset=utf-8"
                Return client.UploadString(URL, "POST", document.Declaration.ToString & document.ToString)
            End Using
        Catch ex As WebException
            Return "<error>error</error>"
        End Try
    End Function

    ''' <summary>
    ''' Czech IČ: eight digits; the first seven weighted 8 down to 2 give the check digit, which is
    ''' 1 for a remainder of 0, 0 for a remainder of 1, else 11 minus the remainder.
    ''' </summary>
    Public Function kontrola_IC(ByVal IC As String) As Boolean
        If IC Is Nothing OrElse Not System.Text.RegularExpressions.Regex.IsMatch(IC, "^\d{8}$") Then
            Return False
        End If
        Dim soucet As Integer = 0
        For i As Integer = 0 To 6
            soucet += Val(IC(i)) * (8 - i)
        Next
        Dim zbytek As Integer = soucet Mod 11
        Dim kontrolni As Integer
        If zbytek = 0 Then
            kontrolni = 1
        ElseIf zbytek = 1 Then
            kontrolni = 0
        Else
            kontrolni = 11 - zbytek
        End If
        Return Val(IC(7)) = kontrolni
    End Function
End Class

Public Module Kontrolky

    ''' <summary>
    ''' Czech birth number, typed as digits, with or without the spaces of "XXX XXX XXXX". Nine
    ''' digits are valid only for people born before 1954; ten digits must be divisible by 11, or
    ''' the first nine leave 10 and the last digit is 0. The month may carry +50 for women and +20
    ''' or +70 for numbers given from 2004; the day must exist in that month.
    ''' </summary>
    Public Function kontrola_RC(ByVal RC As String) As Boolean
        If RC Is Nothing Then Return False
        Dim cislo As String = RC.Replace(" ", "")
        If Not System.Text.RegularExpressions.Regex.IsMatch(cislo, "^\d{9,10}$") Then
            Return False
        End If
        Dim rok As Integer = CInt(cislo.Substring(0, 2))
        Dim mesic As Integer = CInt(cislo.Substring(2, 2))
        Dim den As Integer = CInt(cislo.Substring(4, 2))
        If cislo.Length = 9 Then
            If rok >= 54 Then Return False
            rok += 1900
        Else
            If rok < 54 Then rok += 2000 Else rok += 1900
            Dim zbytek As Long = CLng(cislo.Substring(0, 9)) Mod 11
            Dim posledni As Integer = CInt(cislo.Substring(9, 1))
            If Not (CLng(cislo) Mod 11 = 0 OrElse (zbytek = 10 AndAlso posledni = 0)) Then
                Return False
            End If
        End If
        If mesic > 70 AndAlso rok >= 2004 Then
            mesic -= 70
        ElseIf mesic > 50 Then
            mesic -= 50
        ElseIf mesic > 20 AndAlso rok >= 2004 Then
            mesic -= 20
        End If
        If mesic < 1 OrElse mesic > 12 Then Return False
        Return den >= 1 AndAlso den <= Date.DaysInMonth(rok, mesic)
    End Function
End Module
