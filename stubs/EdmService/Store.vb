' Stand-in for the remote e-invoice and e-despatch services: the accounts, sessions and documents
' that both services share, held in memory and seeded from seed.xml.

Public Class Account
    Public UserName As String
    Public Password As String
    Public Vkn As String
    Public Quota As Integer
    ''' <summary>The account's element in seed.xml, with its STOKLIST, accountants and companies.</summary>
    Public Seed As XElement
End Class

''' <summary>An invoice, despatch, expense slip, envelope or answer, told apart by Kind.</summary>
Public Class Document
    Public Kind As String
    Public ID As String
    Public UUID As String
    Public Sender As String
    Public Receiver As String
    Public Status As String
    Public StatusDescription As String
    Public Content As Byte()
    ''' <summary>The envelope of an invoice, or the document that an answer is about.</summary>
    Public Parent As String
    Public AnsweredAt As Date?
    ''' <summary>When the stand-in stored it; GetDespatch's date ranges compare with it.</summary>
    Public StoredAt As Date = Date.Now
    Public ReadBy As New HashSet(Of String)
    Public ArchivedBy As New HashSet(Of String)

    Public Function Direction(account As Account) As String
        Return If(Sender = account.Vkn, "OUT", "IN")
    End Function
End Class

Public Class Store
    Public Seed As XElement
    Public ReadOnly Accounts As New List(Of Account)
    Public ReadOnly Documents As New List(Of Document)
    Private ReadOnly sessions As New Dictionary(Of String, Account)

    Public Shared Function Load(path As String) As Store
        Dim store As New Store With {.Seed = XElement.Load(path)}
        For Each a In store.Seed.<account>
            store.Accounts.Add(New Account With {.UserName = a.@USER_NAME, .Password = a.@PASSWORD, .Vkn = a.@VKN, .Quota = CInt(a.@COUNTER), .Seed = a})
        Next
        Return store
    End Function

    Public Function CheckPassword(userName As String, password As String) As Account
        Dim account = Accounts.FirstOrDefault(Function(a) a.UserName = userName AndAlso a.Password = password)
        If account Is Nothing Then Throw New FaultException("invalid user name or password")
        Return account
    End Function

    Public Function Login(userName As String, password As String) As String
        Dim id = Guid.NewGuid().ToString()
        sessions(id) = CheckPassword(userName, password)
        Return id
    End Function

    Public Sub Logout(sessionId As String)
        Session(sessionId)
        sessions.Remove(sessionId)
    End Sub

    Public Function Session(sessionId As String) As Account
        Dim account As Account = Nothing
        If sessionId Is Nothing OrElse Not sessions.TryGetValue(sessionId, account) Then Throw New FaultException("invalid session")
        Return account
    End Function

    ''' <summary>The stored document of a kind with that UUID, or Nothing.</summary>
    Public Function Stored(kind As String, uuid As String) As Document
        Return Documents.FirstOrDefault(Function(d) d.Kind = kind AndAlso d.UUID = uuid)
    End Function

    ''' <summary>Stores a document and returns what is stored; a LOADED one is sent by storing it again as SENT.</summary>
    Public Function Add(document As Document) As Document
        Dim existing = Stored(document.Kind, document.UUID)
        If existing Is Nothing Then
            Documents.Add(document)
            Return document
        End If
        If existing.Status <> "LOADED" OrElse document.Status <> "SENT" Then Throw New FaultException(document.UUID & " is already stored")
        existing.Status = "SENT"
        Return existing
    End Function

    Public Function Find(kind As String, uuid As String) As Document
        Dim document = Stored(kind, uuid)
        If document Is Nothing Then Throw New FaultException("no " & kind & " with UUID " & uuid)
        Return document
    End Function

    ''' <summary>The documents named by UUID; an unknown one faults before any is returned.</summary>
    Public Function FindAll(kind As String, uuids As IEnumerable(Of String)) As List(Of Document)
        Return uuids.Select(Function(u) Find(kind, u)).ToList()
    End Function

    ''' <summary>A document that the account received; answering any other one faults.</summary>
    Private Function FindReceived(kind As String, account As Account, uuid As String) As Document
        Dim document = Find(kind, uuid)
        If document.Receiver <> account.Vkn OrElse document.Status = "LOADED" Then Throw New FaultException(uuid & " was not received by " & account.Vkn)
        Return document
    End Function

    ''' <summary>The account's documents of a kind, as sender or as receiver of a sent one, filtered as a search key asks.</summary>
    Public Function Search(kind As String, account As Account, id As String, uuid As String, direction As String,
                           limit As Integer?, readIncluded As Boolean, archived As Boolean?, Optional filter As Func(Of Document, Boolean) = Nothing) As List(Of Document)
        Dim found = Documents.Where(Function(d) d.Kind = kind AndAlso (d.Sender = account.Vkn OrElse d.Receiver = account.Vkn AndAlso d.Status <> "LOADED") AndAlso
            (filter Is Nothing OrElse filter(d)) AndAlso
            (String.IsNullOrEmpty(id) OrElse d.ID = id) AndAlso (String.IsNullOrEmpty(uuid) OrElse d.UUID = uuid) AndAlso
            (String.IsNullOrEmpty(direction) OrElse d.Direction(account) = direction) AndAlso
            (readIncluded OrElse Not d.ReadBy.Contains(account.Vkn)) AndAlso
            (Not archived.HasValue OrElse d.ArchivedBy.Contains(account.Vkn) = archived.Value))
        If limit.HasValue AndAlso limit.Value > 0 Then found = found.Take(limit.Value)
        Return found.ToList()
    End Function

    ''' <summary>No mail server here: notes one line per document named by UUID and address in EMAILS on the console.</summary>
    Public Sub Mail(kind As String, uuids As IEnumerable(Of String), emails As String)
        Dim addresses = If(emails, "").Split({","c, ";"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
        If addresses.Length = 0 Then Throw New FaultException("EMAILS is empty")
        For Each document In FindAll(kind, uuids)
            For Each address In addresses
                Console.WriteLine("e-mail (not sent, no mail server): " & kind.ToLowerInvariant() & " " & document.UUID & " to " & address)
            Next
        Next
    End Sub

    ''' <summary>Sets or clears the account's mark (a read or archive mark) on the documents named by UUID.</summary>
    Public Sub Mark(kind As String, account As Account, uuids As IEnumerable(Of String), marks As Func(Of Document, HashSet(Of String)), setMark As Boolean)
        For Each document In FindAll(kind, uuids)
            If setMark Then marks(document).Add(account.Vkn) Else marks(document).Remove(account.Vkn)
        Next
    End Sub

    ''' <summary>The account's quota less the documents it has sent.</summary>
    Public Function CounterLeft(account As Account) As Integer
        Return account.Quota - Documents.Where(Function(d) d.Sender = account.Vkn AndAlso d.Status <> "LOADED" AndAlso
            {"INVOICE", "DESPATCH", "SLIP"}.Contains(d.Kind)).Count()
    End Function

    ''' <summary>Code and year, then a 9-digit sequence one past the highest stored ID of the account with that prefix and nine digits.</summary>
    Public Function NextSerial(kind As String, account As Account, code As String, year As Integer) As String
        Dim prefix = code & year.ToString(CultureInfo.InvariantCulture)
        Dim highest = Documents.Where(Function(d) d.Kind = kind AndAlso d.Sender = account.Vkn AndAlso d.ID IsNot Nothing AndAlso
            d.ID.Length = prefix.Length + 9 AndAlso d.ID.StartsWith(prefix, StringComparison.Ordinal) AndAlso
            d.ID.Substring(prefix.Length).All(AddressOf Char.IsAsciiDigit)).
            Select(Function(d) Long.Parse(d.ID.Substring(prefix.Length), CultureInfo.InvariantCulture)).DefaultIfEmpty(0).Max()
        Return prefix & (highest + 1).ToString("D9", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>The stand-in's own answer to each received document: KABUL or RED, as XML.</summary>
    Public Function Prepare(kind As String, account As Account, status As String, uuids As IList(Of String), descriptions As IList(Of String)) As List(Of Byte())
        If status <> "KABUL" AndAlso status <> "RED" Then Throw New FaultException("STATUS must be KABUL or RED, not " & status)
        Return uuids.Select(Function(uuid, i)
                                FindReceived(kind, account, uuid)
                                Dim answer = <ANSWER UUID=<%= uuid %> STATUS=<%= status %> VKN=<%= account.Vkn %>
                                                 DESCRIPTION=<%= If(descriptions IsNot Nothing AndAlso i < descriptions.Count, descriptions(i), "") %>/>
                                Return Text.Encoding.UTF8.GetBytes(answer.ToString())
                            End Function).ToList()
    End Function

    ''' <summary>Applies an answer that Prepare made: the document becomes ACCEPTED or REJECTED.</summary>
    Public Function Apply(kind As String, account As Account, answer As Byte()) As Document
        Dim element = XElement.Parse(Text.Encoding.UTF8.GetString(answer))
        Dim document = FindReceived(kind, account, element.@UUID)
        document.Status = If(element.@STATUS = "KABUL", "ACCEPTED", "REJECTED")
        document.StatusDescription = element.@DESCRIPTION
        document.AnsweredAt = Date.Now
        Return document
    End Function

    ''' <summary>The registered-user list (GIBUSER), filtered by REGISTER_TIME range and DOCUMENT_TYPE where given.</summary>
    Public Function RegisteredUsers(Of T As New)(start As Date?, [end] As Date?, documentType As String) As T()
        Return Seed.<user>.Where(Function(u)
                                     Dim registered = Date.Parse(u.@REGISTER_TIME, CultureInfo.InvariantCulture)
                                     Return (Not start.HasValue OrElse registered >= start.Value) AndAlso (Not [end].HasValue OrElse registered <= [end].Value) AndAlso
                                         (String.IsNullOrEmpty(documentType) OrElse u.@DOCUMENT_TYPE = documentType)
                                 End Function).Select(Function(u) Read(Of T)(u)).ToArray()
    End Function

    ''' <summary>A value serialized as XML, as a model's or a list's CONTENT.</summary>
    Public Shared Function Xml(value As Object) As Byte()
        Using stream As New IO.MemoryStream()
            Call New Serialization.XmlSerializer(value.GetType()).Serialize(stream, value)
            Return stream.ToArray()
        End Using
    End Function

    ''' <summary>Makes a T from a seed element: attributes fill its simple properties, child elements its class-typed ones.</summary>
    Public Shared Function Read(Of T As New)(element As XElement) As T
        Return DirectCast(Read(GetType(T), element), T)
    End Function

    Private Shared Function Read(type As Type, element As XElement) As Object
        Dim result = Activator.CreateInstance(type)
        For Each attribute In element.Attributes()
            Dim target = type.GetProperty(attribute.Name.LocalName)
            Dim valueType = If(target.PropertyType = GetType(Object), GetType(String), target.PropertyType)
            target.SetValue(result, Convert.ChangeType(attribute.Value, valueType, CultureInfo.InvariantCulture))
        Next
        For Each group In element.Elements().GroupBy(Function(e) e.Name.LocalName)
            Dim target = type.GetProperty(group.Key)
            If target.PropertyType.IsArray Then
                Dim items = Array.CreateInstance(target.PropertyType.GetElementType(), group.Count())
                For i = 0 To items.Length - 1
                    items.SetValue(Read(target.PropertyType.GetElementType(), group(i)), i)
                Next
                target.SetValue(result, items)
            Else
                target.SetValue(result, Read(target.PropertyType, group.First()))
            End If
        Next
        Return result
    End Function
End Class
