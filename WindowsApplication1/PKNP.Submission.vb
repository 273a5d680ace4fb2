' Submits an XML message from a Windows form, then polls for the result and finally sends a delete
' request, all in the GovTalk envelope namespace. The submit button sends the message and reads
' the reply header into shared fields: qualifier, function_, class_, correlationID,
' responseEndPoint and pollinterval. A timer counts down in a label on the Vypis form. Each time
' the count reaches zero, it sends a poll or a delete depending on those fields and refreshes them
' from the answer. The file also holds two LINQ to SQL entity classes with change notification and
' one-to-many child sets.
Imports System.Xml
Partial Public Class PKNP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the log window, then opens the Certificates dialog modally with the
    ''' signing-certificate caption; code after ShowDialog waits until the dialog closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Vypis.Show()
        Certificates.Text = "Certifikát pro digitální podpis"
        Certificates.ShowDialog()
    End Sub
    ''' <summary>
    ''' Sends the prepared message and, on success, starts the polling timer; a reply whose value is
    ''' "error" logs a retry hint and leaves the timer off.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Vypis.Show()
        Dim URL As String
        ' Clearing element makes the first loop pass take the send branch.
        element = Nothing
        Cursor.Current = Cursors.WaitCursor
        ' The two passes form a fixed sequence: the first sends and stores the reply in element,
        ' the second reads the reply header and leaves with Exit For.
        For i = 0 To 1
            If element Is Nothing Then
                URL = My.Settings.SubmissionURL
                ' The reply string from functions.send is parsed as XML, so the send must return
                ' well-formed markup or Parse throws.
                element = XElement.Parse(functions.send(URL, doc), LoadOptions.SetBaseUri)
                Vypis.ListView1.Items.Add("Posílání zprávy")
                If element.Value = "error" Then
                    Vypis.ListView1.Items.Add("Chyba - zkuste znovu poslat zprávu")
                    element = Nothing
                    Exit Sub
                End If
                ' Keeps a copy of the raw reply in the working directory.
                element.Save("element.xml")
            Else
                ' Every later lookup uses this namespace, because Descendants matches by full name
                ' and would find nothing without it.
                Dim ns As XNamespace = "http://www.govtalk.gov.uk/CM/envelope"
                ' These fields are the shared state that TmrPollInterval_Tick reads to pick its
                ' next request and then overwrites from each answer.
                qualifier = element.Descendants(ns + "Qualifier").Value
                correlationID = element.Descendants(ns + "CorrelationID").Value
                pollinterval = CInt(element.Descendants(ns + "ResponseEndPoint").@PollInterval)
                responseEndPoint = element.Descendants(ns + "ResponseEndPoint").Value
                class_ = element.Descendants(ns + "Class").Value
                function_ = element.Descendants(ns + "Function").Value
                Vypis.ListView1.Items.Add("Aplikace EP je zaneprázdněna - příjem zprávy")
                Vypis.Label7.Text = correlationID
                ' Label1 holds the countdown itself; the tick handler reads its text back as a
                ' number.
                Vypis.Label1.Text = pollinterval
                TmrPollInterval.Enabled = True
                Exit For
            End If
        Next
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Runs on every timer tick. While the count in Label1 is above zero it only decrements it; at
    ''' zero it sends one request chosen by qualifier and function_, then reloads all state from the
    ''' answer and restarts the count.
    ''' </summary>
    Private Sub TmrPollInterval_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrPollInterval.Tick
        ' Keeps the Vypis button disabled until a response to the delete request comes back.
        Vypis.Button1.Enabled = False
        ' Relies on Visual Basic's implicit String-to-Integer conversion of the label text.
        Dim i As Integer = Vypis.Label1.Text
        If i = 0 Then
            Vypis.PictureBox2.Visible = False
            Vypis.Label1.Visible = False
            Dim answer As XElement = Nothing
            ' An acknowledgement of the submit means the result is not ready, so a poll is built
            ' that reuses class_ and correlationID to identify the same submission.
            If qualifier = "acknowledgement" And function_ = "submit" Then
                poll = New XDocument(
                        New XDeclaration("1.0", Nothing, Nothing),
                        New XElement(XName.Get("GovTalkMessage", "http://www.govtalk.gov.uk/CM/envelope"), New XAttribute("xmlns", "http://www.govtalk.gov.uk/CM/envelope"),
                                     New XElement(XName.Get("EnvelopeVersion", "http://www.govtalk.gov.uk/CM/envelope"), "2.0"),
                                     New XElement(XName.Get("Header", "http://www.govtalk.gov.uk/CM/envelope"),
                                                  New XElement(XName.Get("MessageDetails", "http://www.govtalk.gov.uk/CM/envelope"),
                                                               New XElement(XName.Get("Class", "http://www.govtalk.gov.uk/CM/envelope"), class_),
                                                               New XElement(XName.Get("Qualifier", "http://www.govtalk.gov.uk/CM/envelope"), "poll"),
                                                               New XElement(XName.Get("Function", "http://www.govtalk.gov.uk/CM/envelope"), "submit"),
                                                               New XElement(XName.Get("CorrelationID", "http://www.govtalk.gov.uk/CM/envelope"), correlationID),
                                                               New XElement(XName.Get("Transformation", "http://www.govtalk.gov.uk/CM/envelope"), "XML")
                                                               ),
                                                  New XElement(XName.Get("SenderDetails", "http://www.govtalk.gov.uk/CM/envelope"))
                                                  ),
                                     New XElement(XName.Get("GovTalkDetails", "http://www.govtalk.gov.uk/CM/envelope"),
                                                  New XElement(XName.Get("Keys", "http://www.govtalk.gov.uk/CM/envelope"))
                                                  ),
                                     New XElement(XName.Get("Body", "http://www.govtalk.gov.uk/CM/envelope"))
                                     )
                        )
                ' Saves the outgoing poll beside the reply files in the working directory.
                poll.Save("poll.xml")
                ' Posts to the endpoint taken from the previous reply, not to the submission URL
                ' in settings.
                answer = XElement.Parse(functions.send(responseEndPoint, poll), LoadOptions.SetBaseUri)
                answer.Save("odpoved_poll.xml")
            ElseIf qualifier = "response" And function_ = "submit" Or qualifier = "error" Or (qualifier = "acknowledgement" And function_ = "delete") Then
                ' The delete request carries Qualifier "request", Function "delete", the same
                ' correlationID and an empty Body.
                Dim delete As XDocument = New XDocument(
                                                New XDeclaration("1.0", Nothing, Nothing),
                                                New XElement(XName.Get("GovTalkMessage", "http://www.govtalk.gov.uk/CM/envelope"), New XAttribute("xmlns", "http://www.govtalk.gov.uk/CM/envelope"),
                                                New XElement(XName.Get("EnvelopeVersion", "http://www.govtalk.gov.uk/CM/envelope"), "2.0"),
                                                New XElement(XName.Get("Header", "http://www.govtalk.gov.uk/CM/envelope"),
                                                          New XElement(XName.Get("MessageDetails", "http://www.govtalk.gov.uk/CM/envelope"),
                                                                       New XElement(XName.Get("Class", "http://www.govtalk.gov.uk/CM/envelope"), class_),
                                                                       New XElement(XName.Get("Qualifier", "http://www.govtalk.gov.uk/CM/envelope"), "request"),
                                                                       New XElement(XName.Get("Function", "http://www.govtalk.gov.uk/CM/envelope"), "delete"),
                                                                       New XElement(XName.Get("CorrelationID", "http://www.govtalk.gov.uk/CM/envelope"), correlationID),
                                                                       New XElement(XName.Get("Transformation", "http://www.govtalk.gov.uk/CM/envelope"), "XML"),
                                                                       New XElement(XName.Get("GatewayTimestamp", "http://www.govtalk.gov.uk/CM/envelope"))
                                                                       ),
                                                          New XElement(XName.Get("SenderDetails", "http://www.govtalk.gov.uk/CM/envelope"))
                                                          ),
                                              New XElement(XName.Get("GovTalkDetails", "http://www.govtalk.gov.uk/CM/envelope"),
                                                            New XElement(XName.Get("Keys", "http://www.govtalk.gov.uk/CM/envelope"))
                                                            ),
                                               New XElement(XName.Get("Body", "http://www.govtalk.gov.uk/CM/envelope"), "")
                                               ))
                delete.Save("delete.xml")
                answer = XElement.Parse(functions.send(responseEndPoint, delete), LoadOptions.SetBaseUri)
                answer.Save("delete_answare.xml")
            End If
            ' Whichever request was sent, its answer replaces the shared state, so the reply
            ' decides the next tick's branch. For example, a response/submit answer leads to a
            ' delete, and a response/delete answer stops the timer.
            Dim ns As XNamespace = "http://www.govtalk.gov.uk/CM/envelope"
            qualifier = answer.Descendants(ns + "Qualifier").Value
            correlationID = answer.Descendants(ns + "CorrelationID").Value
            pollinterval = CInt(answer.Descendants(ns + "ResponseEndPoint").@PollInterval)
            responseEndPoint = answer.Descendants(ns + "ResponseEndPoint").Value
            class_ = answer.Descendants(ns + "Class").Value
            function_ = answer.Descendants(ns + "Function").Value
            ' Number is read for every answer but is used only when the qualifier is "error".
            idErr = answer.Descendants(ns + "Number").Value
            ' Restarts the countdown from the interval in the answer. With an interval of 3, ticks
            ' show 2, 1 and 0, and the fourth tick sends the next request.
            Vypis.Label1.Text = pollinterval
            If qualifier = "acknowledgement" Then
                If function_ = "submit" Then
                    Vypis.ListView1.Items.Add("Aplikace EP je zaneprázdněna - příjem zprávy")
                ElseIf function_ = "delete" Then
                    Vypis.ListView1.Items.Add("Aplikace EP je zaneprázdněna - mazaní zprávy")
                End If
            ElseIf qualifier = "response" Then
                If function_ = "submit" Then
                    Vypis.ListView1.Items.Add("Aplikace EP přijala zprávu ke zpracování")
                ElseIf function_ = "delete" Then
                    ' A response to the delete ends the exchange: the timer stops and the Vypis
                    ' button is enabled again.
                    Vypis.ListView1.Items.Add("Podání zakončeno")
                    TmrPollInterval.Enabled = False
                    Vypis.Button1.Enabled = True
                End If
            ElseIf qualifier = "error" Then
                ' Looks the error number up through SQLQueries against db2; the description is
                ' logged only when exactly one row matches, so zero or several rows add no log
                ' line.
                Dim Error_T As List(Of ErrTable) = SQLQueries.SelectErrorWhereID(db2, idErr).ToList
                If Error_T.Count = 1 Then
                    Vypis.ListView1.Items.Add("Chyba: " & Error_T.Item(0).Description)
                End If
            End If
        Else
            ' A nonzero count keeps the busy picture and the counter visible while waiting.
            Vypis.PictureBox2.Visible = True
            Vypis.Label1.Visible = True
            i = i - 1
            Vypis.Label1.Text = i
        End If
    End Sub
    ''' <summary>
    ''' Only changes the Certificates caption to the encryption-certificate text; unlike Button1, it
    ''' neither shows nor opens the dialog.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Certificates.Text = "Certifikát pro šifrování zprávy"
    End Sub

    ''' <summary>
    ''' Reuses the Button1 handler, so the log window and the signing-certificate dialog open
    ''' exactly as if Button1 were clicked.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button1.PerformClick()
    End Sub
End Class

''' <summary>
''' LINQ to SQL entity for the dbo.PKNPType table. Each row owns a set of PKNP children linked
''' through ID_PKNPTypeTPKNP.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.PKNPType")>  _
Public Class PKNPType 
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' One shared instance with an empty property name serves every PropertyChanging raise, so no
    ''' new args object is allocated on each change.
    ''' </summary>
    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    Private _ID_PKNPType As Integer

    Private _PKNPType As String

    Private _PKNPs As System.Data.Linq.EntitySet(Of PKNP)

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New

        ' The attach and detach callbacks run when a PKNP is added to or removed from the set,
        ' which keeps the child's back-reference in step with the collection.
        Me._PKNPs = New System.Data.Linq.EntitySet(Of PKNP)(AddressOf Me.attach_PKNPs, AddressOf Me.detach_PKNPs)
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_PKNPType", DbType:="Int NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ID_PKNPType() As Integer
        Get
            Return Me._ID_PKNPType
        End Get
        Set
            ' The events fire only when the value actually changes, so setting an equal key raises
            ' nothing and does not mark the entity as changed.
            If ((Me._ID_PKNPType = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID_PKNPType = value
                Me.SendPropertyChanged("ID_PKNPType")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PKNPType", DbType:="VarChar(20) NOT NULL", CanBeNull:=false)>  _
    Public Property PKNPType() As String
        Get
            Return Me._PKNPType
        End Get
        Set
            ' String.Equals compares by value and treats two Nothing values as equal.
            If (String.Equals(Me._PKNPType, value) = false) Then
                Me.SendPropertyChanging
                Me._PKNPType = value
                Me.SendPropertyChanged("PKNPType")
            End If
        End Set
    End Property

    ''' <summary>
    ''' OtherKey names the foreign-key property on PKNP that refers back to ID_PKNPType.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="PKNPType_PKNP", Storage:="_PKNPs", OtherKey:="ID_PKNPTypeTPKNP")>  _
    Public Property PKNPs() As System.Data.Linq.EntitySet(Of PKNP)
        Get
            Return Me._PKNPs
        End Get
        Set
            ' Assign replaces the set's contents with the given items instead of swapping the
            ' EntitySet object, so the attach and detach callbacks keep working.
            Me._PKNPs.Assign(value)
        End Set
    End Property

    ''' <summary>
    ''' Raised before a field is written, so a change tracker can record the original values first.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' Raised after the write with the property's name, so bound controls can refresh that one
    ''' property.
    ''' </summary>
    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Raises PropertyChanging on this parent before pointing the child's PKNPType at it.
    ''' </summary>
    Private Sub attach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.PKNPType = Me
    End Sub

    ''' <summary>
    ''' Clears the child's reference to this parent when the child leaves the set.
    ''' </summary>
    Private Sub detach_PKNPs(ByVal entity As PKNP)
        Me.SendPropertyChanging
        entity.PKNPType = Nothing
    End Sub
End Class

''' <summary>
''' LINQ to SQL entity for the dbo.Sex table, with the same change-notification pattern as PKNPType
''' and a set of Employe children linked through ID_SexTEmployes.
''' </summary>
<Global.System.Data.Linq.Mapping.TableAttribute(Name:="dbo.Sex")>  _
Public Class Sex 
    Implements System.ComponentModel.INotifyPropertyChanging, System.ComponentModel.INotifyPropertyChanged

    Private Shared emptyChangingEventArgs As System.ComponentModel.PropertyChangingEventArgs = New System.ComponentModel.PropertyChangingEventArgs(String.Empty)

    ''' <summary>
    ''' The key is a single Char mapped to a VarChar(1) column, so each row is identified by one
    ''' character.
    ''' </summary>
    Private _ID_Sex As Char

    Private _Sex As String

    Private _Employes As System.Data.Linq.EntitySet(Of Employe)

    Public Event PropertyChanging As System.ComponentModel.PropertyChangingEventHandler Implements System.ComponentModel.INotifyPropertyChanging.PropertyChanging

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Public Sub New()
        MyBase.New

        ' Registers the callbacks that set or clear Employe.Sex as employees join or leave this
        ' set.
        Me._Employes = New System.Data.Linq.EntitySet(Of Employe)(AddressOf Me.attach_Employes, AddressOf Me.detach_Employes)
    End Sub

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ID_Sex", DbType:="VarChar(1) NOT NULL", IsPrimaryKey:=true)>  _
    Public Property ID_Sex() As Char
        Get
            Return Me._ID_Sex
        End Get
        Set
            ' Char values compare with =, so assigning the same character raises no events.
            If ((Me._ID_Sex = value)  _
                        = false) Then
                Me.SendPropertyChanging
                Me._ID_Sex = value
                Me.SendPropertyChanged("ID_Sex")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_Sex", DbType:="VarChar(50) NOT NULL", CanBeNull:=false)>  _
    Public Property Sex() As String
        Get
            Return Me._Sex
        End Get
        Set
            ' Skips notification when the new text equals the stored text.
            If (String.Equals(Me._Sex, value) = false) Then
                Me.SendPropertyChanging
                Me._Sex = value
                Me.SendPropertyChanged("Sex")
            End If
        End Set
    End Property

    <Global.System.Data.Linq.Mapping.AssociationAttribute(Name:="Sex_Employe", Storage:="_Employes", OtherKey:="ID_SexTEmployes")>  _
    Public Property Employes() As System.Data.Linq.EntitySet(Of Employe)
        Get
            Return Me._Employes
        End Get
        Set
            ' Replaces the members of the existing Employe set rather than the set itself.
            Me._Employes.Assign(value)
        End Set
    End Property

    Protected Overridable Sub SendPropertyChanging()
        If (Not (Me.PropertyChangingEvent) Is Nothing) Then
            RaiseEvent PropertyChanging(Me, emptyChangingEventArgs)
        End If
    End Sub

    Protected Overridable Sub SendPropertyChanged(ByVal propertyName As [String])
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub

    ''' <summary>
    ''' Sets the employee's Sex to this row after announcing the pending change on this parent.
    ''' </summary>
    Private Sub attach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.Sex = Me
    End Sub

    ''' <summary>
    ''' Clears the employee's Sex reference when it is removed from this set.
    ''' </summary>
    Private Sub detach_Employes(ByVal entity As Employe)
        Me.SendPropertyChanging
        entity.Sex = Nothing
    End Sub
End Class
