' Reads an identity card through the EidCard1 component, shows its fields in labels, and can save
' them to a database through a stored procedure. The constructor sets up the reader and, when the
' reader list is not Nothing, selects the first reader. After that, card events update the status
' label: inserting an identity card triggers ReadData, and removing it triggers ClearData. The
' labels are the only state that reading and saving share. InsertData takes every value from their
' text, so it depends on ReadData having filled them. Closing the form releases the reader.
Imports System.Runtime.InteropServices

Imports EIDNative

Public Class FrmMain

    Private m_co_code As String
    Public Property co_code() As String
        Get
            Return m_co_code
        End Get
        Set(ByVal value As String)
            m_co_code = value
        End Set
    End Property

    ''' <summary>
    ''' Reader setup errors are only shown in a message box, so the form is still built and co_code
    ''' is still stored when no reader is present.
    ''' </summary>
    Public Sub New(co_code As String)

        ' Cet appel de méthode est requis par le Concepteur Windows Form.
        InitializeComponent()

        Try
            ' Initialisation du lecteur EID.
            EidCard1.InitReader(False)

            If EIDNative.EIDCard.ListReaders() IsNot Nothing Then
                ' Sélection du premier lecteur disponible
                EidCard1.SelectReader(0)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message & " " & ex.StackTrace)
        End Try

        Me.co_code = co_code

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs before each read and on card removal, so data from an earlier card is never left on
    ''' screen or sent by InsertData.
    ''' </summary>
    Private Sub ClearData()
        EidCard1.Clear()
        picImage.Image = Nothing
        lblNRN.Text = ""
        lblTitre.Text = ""
        lblNom.Text = ""
        lblPrenom.Text = ""
        lblLNaiss.Text = ""
        lblDNaiss.Text = ""
        lblSexe.Text = ""
        lblNat.Text = ""
        lblNom.Text = ""
        lblLocalite.Text = ""
        lblNat.Text = ""
        lblAddr.Text = ""
        lblCodeP.Text = ""
        lblLocalite.Text = ""
        lblPays.Text = ""
        lblNumPuce.Text = ""
        lblNumCarte.Text = ""
        lblValiditeDebut.Text = ""
        lblValiditeFin.Text = ""
        lblCommune.Text = ""
    End Sub

    ''' <summary>
    ''' Steps run in order and depend on ReadId succeeding. If it fails, the labels stay empty from
    ''' ClearData and no picture or certificate is read.
    ''' </summary>
    Private Sub ReadData()
        ClearData()

        ' "Force" the Garbage Collector to run in order to dispose of some elements stuck in memory...
        GC.Collect()

        ' First step : read ID data
        Dim res As Boolean
        res = EidCard1.ReadId()

        If res Then
            ' Read OK. Display data
            lblNRN.Text = EidCard1.Identity.NationalNumber
            lblTitre.Text = EidCard1.Identity.NobleCondition
            lblNom.Text = EidCard1.Identity.Surname
            lblPrenom.Text = EidCard1.Identity.FirstName1
            lblLNaiss.Text = EidCard1.Identity.BirthLocation
            ' Dates are shown as short-date text, which InsertData parses back with
            ' Convert.ToDateTime under the current culture, so the two formats must match.
            lblDNaiss.Text = CardDate.ToShortDateString(EidCard1.Identity.BirthDate)
            lblSexe.Text = EidCard1.Identity.Sex
            lblNat.Text = EidCard1.Identity.NationalityISO

            lblAddr.Text = EidCard1.Address.Street
            lblCodeP.Text = EidCard1.Address.Zip
            lblLocalite.Text = EidCard1.Address.Municipality

            lblNumPuce.Text = EidCard1.Identity.ChipNumber
            lblNumCarte.Text = EidCard1.Identity.CardNumber
            lblValiditeDebut.Text = CardDate.ToShortDateString(EidCard1.Identity.ValidityDateBegin)
            lblValiditeFin.Text = CardDate.ToShortDateString(EidCard1.Identity.ValidityDateEnd)
            lblCommune.Text = EidCard1.Identity.Municipality

            ' Second step : read picture
            res = EidCard1.ReadPicture()
            ' The picture is assigned only on success, so picImage stays Nothing if this step
            ' fails.
            If res Then
                picImage.Image = EidCard1.Picture
            End If

            ' Third step : read certificate
            Dim x509Data As Byte() = EidCard1.ReadAuthenticationCertificate()
            ' The certificate bytes are parsed into an X509Certificate2 and shown in the standard
            ' certificate dialog, which blocks until the user closes it.
            Dim certificate As New System.Security.Cryptography.X509Certificates.X509Certificate2(x509Data)
            System.Security.Cryptography.X509Certificates.X509Certificate2UI.DisplayCertificate(certificate)
        End If

        ' Force to release COM memory
        GC.Collect()

    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing
        ' Releases the reader so it is not held after the form goes away.
        EidCard1.DoneReader()
    End Sub

#Region " COM Events "

    Private Sub eidCard_CardActivated(ByVal sender As Object, ByVal e As EventArgs) _
        Handles EidCard1.CardActivated
        lblStat.Text = "Carte activée"
    End Sub

    Private Sub eidCard_CardInserted(ByVal sender As Object, ByVal e As EventArgs) _
        Handles EidCard1.CardInserted
        lblStat.Text = "Carte inserée"
        ' Other cards only change the status text. Their labels keep whatever was there before.
        If EidCard1.IsEIDCard() Then
            ReadData()
        End If
    End Sub

    Private Sub eidCard_CardInvalid(ByVal sender As Object, ByVal e As EventArgs) _
        Handles EidCard1.CardInvalid
        lblStat.Text = "Carte invalide"
    End Sub

    Private Sub eidCard_CardRemoved(ByVal sender As Object, ByVal e As EventArgs) _
        Handles EidCard1.CardRemoved
        lblStat.Text = "Carte rejetée"
        ClearData()
    End Sub

    Private Sub eidCard_CardWaiting(ByVal sender As Object, ByVal e As EventArgs) _
        Handles EidCard1.CardWaiting
        lblStat.Text = "Aucune carte detectée"
    End Sub

#End Region

    ''' <summary>
    ''' Any failure in InsertData, such as a birth date that cannot be parsed, is reported in a
    ''' message box instead of closing the form.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) _
        Handles btnOK.Click

        Try
            InsertData()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the stored-procedure call from the displayed label text, not from the card. An empty
    ''' label is sent as an empty string, and an empty birth date makes Convert.ToDateTime throw
    ''' before the command runs.
    ''' </summary>
    Private Sub InsertData()

        Dim command = Common.Db.GetStoredProcCommand("[dbo].[Eid_Contact]")

        Common.Db.AddInParameter(command, "@co_code", DbType.String, Me.co_code)
        Common.Db.AddInParameter(command, "@title_code", DbType.String, Me.lblTitre.Text)
        Common.Db.AddInParameter(command, "@co_first_name ", DbType.String, Me.lblPrenom.Text)
        Common.Db.AddInParameter(command, "@co_last_name", DbType.String, Me.lblNom.Text)
        Common.Db.AddInParameter(command, "@co_BirthPlac", DbType.String, Me.lblLNaiss.Text)
        Common.Db.AddInParameter(command, "@co_BirthDate", DbType.DateTime, Convert.ToDateTime(Me.lblDNaiss.Text))
        Common.Db.AddInParameter(command, "@co_Nat_Reg_Number", DbType.String, Me.lblNRN.Text)
        Common.Db.AddInParameter(command, "@nat_code", DbType.String, Me.lblNat.Text)
        Common.Db.AddInParameter(command, "@co_city", DbType.String, Me.lblLocalite.Text)
        Common.Db.AddInParameter(command, "@zip_code", DbType.String, Me.lblCodeP.Text)
        Common.Db.AddInParameter(command, "@co_street", DbType.String, Me.lblAddr.Text)

        ' ImageConverter turns the displayed picture into a byte array for the binary parameter.
        Dim converter = New ImageConverter()
        Dim bytes = CType(converter.ConvertTo(Me.picImage.Image, GetType(Byte())), Byte())

        Common.Db.AddInParameter(command, "@co_Picture", DbType.Binary, bytes)

        ' Executes the procedure. The returned reader is disposed at once without reading any
        ' rows.
        Using result = Common.Db.ExecuteReader(command)
        End Using

    End Sub

End Class
