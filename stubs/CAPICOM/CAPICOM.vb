' Stand-in for Microsoft CAPICOM, the COM library the program signs and encrypts with. There is
' no COM here, so this class library offers the members the program calls, in namespace CAPICOM,
' and hands the work to the certificate store (X509Store) and System.Security's SignedCms and
' EnvelopedCms. As in CAPICOM, a string Content is taken as its UTF-16 (Unicode) bytes.
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

Public Enum CAPICOM_STORE_LOCATION
    CAPICOM_CURRENT_USER_STORE = 2
End Enum

Public Enum CAPICOM_STORE_OPEN_MODE
    CAPICOM_STORE_OPEN_READ_ONLY = 0
End Enum

Public Enum CAPICOM_ENCRYPTION_ALGORITHM
    CAPICOM_ENCRYPTION_ALGORITHM_3DES = 3
End Enum

Public Enum CAPICOM_ENCRYPTION_KEY_LENGTH
    CAPICOM_ENCRYPTION_KEY_LENGTH_MAXIMUM = 0
End Enum

Public Enum CAPICOM_ENCODING_TYPE
    CAPICOM_ENCODE_BASE64 = 0
End Enum

Public Interface ICertificate2
    ReadOnly Property SubjectName As String
    ReadOnly Property SerialNumber As String
End Interface

''' <summary>A certificate of the store; X509 is the certificate it stands for.</summary>
Public Class Certificate
    Implements ICertificate2

    Friend ReadOnly X509 As X509Certificate2

    Friend Sub New(ByVal x509 As X509Certificate2)
        Me.X509 = x509
    End Sub

    Public ReadOnly Property SubjectName As String Implements ICertificate2.SubjectName
        Get
            Return X509.Subject
        End Get
    End Property

    Public ReadOnly Property SerialNumber As String Implements ICertificate2.SerialNumber
        Get
            Return X509.SerialNumber
        End Get
    End Property
End Class

''' <summary>A certificate store; Open reads the current user's store of that name.</summary>
Public Class Store
    Private ReadOnly _certificates As New List(Of Certificate)

    Public Sub Open(ByVal location As CAPICOM_STORE_LOCATION, ByVal name As String, ByVal mode As CAPICOM_STORE_OPEN_MODE)
        Dim x509Store As New X509Store(name, StoreLocation.CurrentUser)
        x509Store.Open(OpenFlags.ReadOnly)
        Try
            _certificates.Clear()
            For Each x509 As X509Certificate2 In x509Store.Certificates
                _certificates.Add(New Certificate(x509))
            Next
        Finally
            x509Store.Close()
        End Try
    End Sub

    Public ReadOnly Property Certificates As IEnumerable
        Get
            Return _certificates
        End Get
    End Property
End Class

Public Class Signer
    Public Property Certificate As Certificate
End Class

''' <summary>Signs Content as PKCS#7; a detached signature leaves the content out.</summary>
Public Class SignedData
    Public Property Content As String

    Public Function Sign(ByVal signer As Signer, ByVal detached As Boolean) As String
        Dim cms As New SignedCms(New ContentInfo(Encoding.Unicode.GetBytes(Content)), detached)
        cms.ComputeSignature(New CmsSigner(signer.Certificate.X509))
        Return Convert.ToBase64String(cms.Encode())
    End Function
End Class

Public Class EncryptionAlgorithm
    Public Property Name As CAPICOM_ENCRYPTION_ALGORITHM
    Public Property KeyLength As CAPICOM_ENCRYPTION_KEY_LENGTH
End Class

Public Class Recipients
    Friend ReadOnly Certificates As New X509Certificate2Collection

    Public Sub Add(ByVal certificate As Certificate)
        Certificates.Add(certificate.X509)
    End Sub
End Class

''' <summary>Encrypts Content as PKCS#7 enveloped data for the recipients, with 3DES.</summary>
Public Class EnvelopedData
    Public Property Content As String
    Public ReadOnly Property Algorithm As New EncryptionAlgorithm
    Public ReadOnly Property Recipients As New Recipients

    Public Function Encrypt(ByVal encoding As CAPICOM_ENCODING_TYPE) As String
        Dim cms As New EnvelopedCms(New ContentInfo(System.Text.Encoding.Unicode.GetBytes(Content)), New AlgorithmIdentifier(New Oid("1.2.840.113549.3.7")))
        cms.Encrypt(New CmsRecipientCollection(SubjectIdentifierType.IssuerAndSerialNumber, Recipients.Certificates))
        Return Convert.ToBase64String(cms.Encode())
    End Function
End Class
