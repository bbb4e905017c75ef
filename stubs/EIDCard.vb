' Stand-in for the eID card reader library EIDNative, which cannot be had here, and for the card
' reader, a device: a reader is a subfolder of the folder named by the environment variable
' EID_READERS, and a card is in that reader while the file card.txt is in its folder. card.txt holds
' UTF-8 lines Key=Value: Identity.<property>, Address.<property>, Picture (a JPEG, base64) and
' AuthenticationCertificate (DER, base64).
Imports System.ComponentModel
Imports System.Globalization

Namespace EIDNative

    Public Class EIDCard
        Inherits Component

        Public Event CardInserted As EventHandler
        Public Event CardActivated As EventHandler
        Public Event CardInvalid As EventHandler
        Public Event CardRemoved As EventHandler
        Public Event CardWaiting As EventHandler

        Private WithEvents m_timer As New Timer With {.Interval = 200}
        Private m_reader As String
        Private m_cardIn As Boolean

        Public Property Identity As CardIdentity
        Public Property Address As CardAddress
        Public Property Picture As Image

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Private Shared ReadOnly Property ReadersFolder As String
            Get
                Return Environment.GetEnvironmentVariable("EID_READERS")
            End Get
        End Property

        Public Shared Function ListReaders() As String()
            If ReadersFolder Is Nothing OrElse Not Directory.Exists(ReadersFolder) Then Return Nothing
            Dim readers = Directory.GetDirectories(ReadersFolder)
            If readers.Length = 0 Then Return Nothing
            Array.Sort(readers, StringComparer.Ordinal)
            Return Array.ConvertAll(readers, Function(folder) Path.GetFileName(folder))
        End Function

        Public Sub InitReader(value As Boolean)
            If ReadersFolder Is Nothing Then Throw New InvalidOperationException("EID_READERS is not set: no card reader folder.")
            If Not Directory.Exists(ReadersFolder) Then Throw New DirectoryNotFoundException("Card reader folder not found: " & ReadersFolder)
            m_timer.Start()
            RaiseEvent CardWaiting(Me, EventArgs.Empty)
        End Sub

        Public Sub SelectReader(index As Integer)
            m_reader = Path.Combine(ReadersFolder, ListReaders()(index))
        End Sub

        Public Sub DoneReader()
            m_timer.Stop()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then m_timer.Dispose()
            MyBase.Dispose(disposing)
        End Sub

        Private ReadOnly Property CardFile As String
            Get
                Return Path.Combine(m_reader, "card.txt")
            End Get
        End Property

        ' A card is in the selected reader.
        Private ReadOnly Property HasCard As Boolean
            Get
                Return m_reader IsNot Nothing AndAlso File.Exists(CardFile)
            End Get
        End Property

        Private Sub m_timer_Tick(sender As Object, e As EventArgs) Handles m_timer.Tick
            Dim cardIn = HasCard
            If cardIn = m_cardIn Then Return
            m_cardIn = cardIn
            If cardIn Then
                RaiseEvent CardInserted(Me, EventArgs.Empty)
                If IsEIDCard() Then
                    RaiseEvent CardActivated(Me, EventArgs.Empty)
                Else
                    RaiseEvent CardInvalid(Me, EventArgs.Empty)
                End If
            Else
                RaiseEvent CardRemoved(Me, EventArgs.Empty)
                RaiseEvent CardWaiting(Me, EventArgs.Empty)
            End If
        End Sub

        ' The card's Key=Value lines; empty when no card is in.
        Private Function ReadCard() As Dictionary(Of String, String)
            Dim values As New Dictionary(Of String, String)
            If Not HasCard Then Return values
            For Each line In File.ReadAllLines(CardFile, Text.Encoding.UTF8)
                Dim separator = line.IndexOf("="c)
                If separator > 0 Then values(line.Substring(0, separator).Trim()) = line.Substring(separator + 1).Trim()
            Next
            Return values
        End Function

        Public Function IsEIDCard() As Boolean
            Return ReadCard().ContainsKey("Identity.NationalNumber")
        End Function

        Public Function ReadId() As Boolean
            Dim values = ReadCard()
            If Not values.ContainsKey("Identity.NationalNumber") Then Return False
            Identity = Fill(New CardIdentity, "Identity.", values)
            Address = Fill(New CardAddress, "Address.", values)
            Return True
        End Function

        Private Shared Function Fill(Of T)(target As T, prefix As String, values As Dictionary(Of String, String)) As T
            For Each p In GetType(T).GetProperties()
                Dim value As String = Nothing
                values.TryGetValue(prefix & p.Name, value)
                p.SetValue(target, If(value, ""))
            Next
            Return target
        End Function

        Public Function ReadPicture() As Boolean
            Dim value As String = Nothing
            If Not ReadCard().TryGetValue("Picture", value) Then Return False
            Picture = Image.FromStream(New MemoryStream(Convert.FromBase64String(value)))
            Return True
        End Function

        Public Function ReadAuthenticationCertificate() As Byte()
            Return Convert.FromBase64String(ReadCard()("AuthenticationCertificate"))
        End Function

        Public Sub Clear()
            Identity = Nothing
            Address = Nothing
            Picture = Nothing
        End Sub

    End Class

    Public Class CardIdentity
        Public Property NationalNumber As String
        Public Property NobleCondition As String
        Public Property Surname As String
        Public Property FirstName1 As String
        Public Property BirthLocation As String
        Public Property BirthDate As String
        Public Property Sex As String
        Public Property NationalityISO As String
        Public Property ChipNumber As String
        Public Property CardNumber As String
        Public Property ValidityDateBegin As String
        Public Property ValidityDateEnd As String
        Public Property Municipality As String
    End Class

    Public Class CardAddress
        Public Property Street As String
        Public Property Zip As String
        Public Property Municipality As String
    End Class

    Public NotInheritable Class CardDate

        ' A card date, written dd.MM.yyyy, as the current culture's short date.
        Public Shared Function ToShortDateString(cardDate As String) As String
            Return DateTime.ParseExact(cardDate, "dd.MM.yyyy", CultureInfo.InvariantCulture).ToShortDateString()
        End Function

    End Class

End Namespace
