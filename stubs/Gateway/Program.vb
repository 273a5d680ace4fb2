' Stand-in for the social-security submission gateway (GovTalk over HTTP), which cannot be
' reached from here. It listens on 127.0.0.1 and does the gateway's part of the exchange: a
' submit of class CSSZ_PRIHL gets a new CorrelationID; its Body is decrypted with the gateway's
' own key, the detached Signature is checked against the decrypted text (UTF-16, as CAPICOM signs
' a string) and the text must be a PRIHL document. Polls answer acknowledgement while the message
' is being processed, then response, or error with the number of what failed; delete answers
' response. The error numbers are those of the program's ErrTable.
' Usage: Gateway <gateway.pfx> [port=8777] [poll interval in seconds=1]
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Xml.Linq

Module Program
    Private ReadOnly Envelope As XNamespace = "http://www.govtalk.gov.uk/CM/envelope"
    Private ReadOnly Cssz As XNamespace = "http://www.cssz.cz/XMLSchema/envelope"

    Private Const UnknownCorrelation As Integer = 1001
    Private Const CannotDecrypt As Integer = 1002
    Private Const BadSignature As Integer = 1003
    Private Const NotPrihl As Integer = 1004
    Private Const UnknownRequest As Integer = 1005

    ''' <summary>Each submitted message: the polls answered so far and the error found, if any.</summary>
    Private Class Submission
        Public Polls As Integer
        Public ErrorNumber As Integer
    End Class

    Private ReadOnly Submissions As New ConcurrentDictionary(Of String, Submission)
    Private GatewayCertificates As X509Certificate2Collection
    Private PollUrl As String
    Private PollInterval As Integer

    Sub Main(ByVal args As String())
        GatewayCertificates = New X509Certificate2Collection(X509CertificateLoader.LoadPkcs12FromFile(args(0), ""))
        Dim port As Integer = If(args.Length > 1, Integer.Parse(args(1)), 8777)
        PollInterval = If(args.Length > 2, Integer.Parse(args(2)), 1)
        PollUrl = "http://127.0.0.1:" & port & "/poll"
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("Gateway stand-in on http://127.0.0.1:" & port & "/submission")
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim answer As XDocument
            Try
                Dim request As XDocument
                Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                    request = XDocument.Parse(reader.ReadToEnd())
                End Using
                answer = Handle(request)
            Catch ex As Exception
                answer = Reply("", "error", "", "", UnknownRequest)
            End Try
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(answer.Declaration.ToString() & answer.ToString())
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.OutputStream.Write(bytes, 0, bytes.Length)
            context.Response.Close()
        Loop
    End Sub

    Private Function Handle(ByVal request As XDocument) As XDocument
        Dim details As XElement = request.Descendants(Envelope + "MessageDetails").First()
        Dim messageClass As String = details.Element(Envelope + "Class").Value
        Dim qualifier As String = details.Element(Envelope + "Qualifier").Value
        Dim [function] As String = details.Element(Envelope + "Function").Value
        Dim correlationID As String = CStr(details.Element(Envelope + "CorrelationID"))
        Console.WriteLine(messageClass & " " & qualifier & " " & [function] & " " & correlationID)
        If messageClass <> "CSSZ_PRIHL" Then Return Reply(messageClass, "error", [function], correlationID, UnknownRequest)

        If qualifier = "request" AndAlso [function] = "submit" Then
            Dim id As String = Guid.NewGuid().ToString("N").ToUpperInvariant()
            Submissions(id) = New Submission With {.ErrorNumber = Check(request)}
            Return Reply(messageClass, "acknowledgement", [function], id, 0)
        End If

        Dim submission As Submission = Nothing
        If Not Submissions.TryGetValue(correlationID, submission) Then
            Return Reply(messageClass, "error", [function], correlationID, UnknownCorrelation)
        End If
        If qualifier = "poll" AndAlso [function] = "submit" Then
            submission.Polls += 1
            If submission.ErrorNumber <> 0 Then Return Reply(messageClass, "error", [function], correlationID, submission.ErrorNumber)
            Return Reply(messageClass, If(submission.Polls = 1, "acknowledgement", "response"), [function], correlationID, 0)
        End If
        If qualifier = "request" AndAlso [function] = "delete" Then
            Submissions.TryRemove(correlationID, submission)
            Return Reply(messageClass, "response", [function], correlationID, 0)
        End If
        Return Reply(messageClass, "error", [function], correlationID, UnknownRequest)
    End Function

    ''' <summary>Decrypts the body, checks the signature and the document; 0 when all is right.</summary>
    Private Function Check(ByVal request As XDocument) As Integer
        Dim message As XElement = request.Descendants(Cssz + "Message").FirstOrDefault()
        If message Is Nothing Then Return CannotDecrypt
        Dim content As Byte()
        Try
            Dim enveloped As New EnvelopedCms()
            enveloped.Decode(Convert.FromBase64String(message.Element(Cssz + "Body").Value))
            enveloped.Decrypt(GatewayCertificates)
            content = enveloped.ContentInfo.Content
            ' Mono's EnvelopedCms, which the CAPICOM stand-in uses, encrypts the content as a DER
            ' OCTET STRING; the text itself starts with "<", never with the tag 04.
            If content.Length > 0 AndAlso content(0) = &H4 Then
                content = New Formats.Asn1.AsnReader(content, Formats.Asn1.AsnEncodingRules.BER).ReadOctetString()
            End If
        Catch ex As Exception
            Return CannotDecrypt
        End Try
        Try
            Dim signed As New SignedCms(New ContentInfo(content), True)
            signed.Decode(Convert.FromBase64String(message.Element(Cssz + "Header").Element(Cssz + "Signature").Value))
            signed.CheckSignature(True)
        Catch ex As Exception
            Return BadSignature
        End Try
        Try
            If XElement.Parse(Encoding.Unicode.GetString(content)).Name.LocalName <> "PRIHL" Then Return NotPrihl
        Catch ex As Exception
            Return NotPrihl
        End Try
        Return 0
    End Function

    Private Function Reply(ByVal messageClass As String, ByVal qualifier As String, ByVal [function] As String, ByVal correlationID As String, ByVal errorNumber As Integer) As XDocument
        Dim govTalkDetails As New XElement(Envelope + "GovTalkDetails", New XElement(Envelope + "Keys"))
        If errorNumber <> 0 Then
            govTalkDetails.Add(New XElement(Envelope + "GovTalkErrors",
                                            New XElement(Envelope + "Error",
                                                         New XElement(Envelope + "RaisedBy", "Gateway"),
                                                         New XElement(Envelope + "Number", errorNumber),
                                                         New XElement(Envelope + "Type", "fatal"))))
        End If
        Return New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
                             New XElement(Envelope + "GovTalkMessage",
                                          New XElement(Envelope + "EnvelopeVersion", "2.0"),
                                          New XElement(Envelope + "Header",
                                                       New XElement(Envelope + "MessageDetails",
                                                                    New XElement(Envelope + "Class", messageClass),
                                                                    New XElement(Envelope + "Qualifier", qualifier),
                                                                    New XElement(Envelope + "Function", [function]),
                                                                    New XElement(Envelope + "CorrelationID", correlationID),
                                                                    New XElement(Envelope + "ResponseEndPoint", New XAttribute("PollInterval", PollInterval), PollUrl),
                                                                    New XElement(Envelope + "GatewayTimestamp", DateTime.UtcNow.ToString("s"))),
                                                       New XElement(Envelope + "SenderDetails")),
                                          govTalkDetails,
                                          New XElement(Envelope + "Body")))
    End Function
End Module
