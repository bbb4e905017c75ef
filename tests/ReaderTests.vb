''' <summary>
''' Checks what FrmMain shows for each card state, using a temporary reader folder and stub card
''' files. Read inserts a card, waits for a given status, closes any certificate dialog and clicks
''' Annuler. Shown gathers the sixteen labels in a fixed order, so one array comparison covers them
''' all. Each test builds its own Reader and form, and Steps closes whatever forms are still open
''' once its steps are done or time out.
''' </summary>
Public Class ReaderTests

    ''' <summary>
    ''' The expected arrays in the tests list their values in this same order, national number first
    ''' and commune last.
    ''' </summary>
    Private Shared ReadOnly Labels As String() = {"lblNRN", "lblTitre", "lblNom", "lblPrenom", "lblLNaiss", "lblDNaiss", "lblSexe", "lblNat",
        "lblAddr", "lblCodeP", "lblLocalite", "lblNumPuce", "lblNumCarte", "lblValiditeDebut", "lblValiditeFin", "lblCommune"}

    Private Shared Function Shown(form As Form) As String()
        Return Array.ConvertAll(Labels, Function(name) Steps.TextOf(form, name))
    End Function

    ' Puts the card in, waits for that status, closing the certificate dialog if one opens, and
    ' clicks Annuler; returns the certificate's details, or Nothing when none was shown.
    Private Shared Function Read(form As Form, reader As Reader, card As String, status As String) As String
        Dim details As String = Nothing
        Using steps As New Steps(Function() reader.Insert(card),
                                 Function()
                                     ' The dialog can open on any tick before the status matches.
                                     ' Keeping the last non-Nothing value stops a later tick, with
                                     ' the dialog already closed, from wiping the details.
                                     details = If(Steps.CloseCertificate(), details)
                                     Return Steps.TextOf(form, "lblStat") = status
                                 End Function,
                                 Function() Steps.Click(form, "btnCancel"))
            form.ShowDialog()
            steps.AssertDone()
        End Using
        Return details
    End Function

    <Fact>
    Public Sub ReadingAnEidCardShowsItsHolderPhotoAndCertificate()
        Using reader As New Reader, form As New FrmMain("C001")
            Dim certificate = Read(form, reader, "dupont", "Carte activée")
            ' Dates are expected in the current culture's short date form, so the test holds
            ' whatever culture it runs under.
            Assert.Equal({"85073012345", "", "Dupont", "Marie", "Namur", New Date(1985, 7, 30).ToShortDateString(), "F", "BE",
                          "Rue de Fer 12", "5000", "Namur", "CC23D58CF6796711A17AF82768ACEB1B", "598507301234",
                          New Date(2022, 3, 14).ToShortDateString(), New Date(2032, 3, 14).ToShortDateString(), "Namur"}, Shown(form))
            ' The card's stored picture decodes to a 30 by 40 pixel image.
            Assert.Equal(New Size(30, 40), Steps.Photo(form).Size)
            Assert.Contains("SERIALNUMBER=85073012345", certificate)
        End Using
    End Sub

    <Fact>
    Public Sub ACardThatIsNotAnEidCardIsInvalidAndShowsNothing()
        Using reader As New Reader, form As New FrmMain("C001")
            Assert.Null(Read(form, reader, "other", "Carte invalide"))
            ' An invalid card leaves every one of the sixteen labels empty.
            Assert.All(Shown(form), Sub(text) Assert.Equal("", text))
        End Using
    End Sub

    <Fact>
    Public Sub TakingTheCardOutClearsTheDialog()
        Using reader As New Reader, form As New FrmMain("C001")
            ' The card is removed only after the status reads activated, so removal follows a full
            ' read. The last step waits for the status that the removal leads to.
            Using steps As New Steps(Function() reader.Insert("janssens"),
                                     Function() Steps.CloseCertificate() IsNot Nothing,
                                     Function() Steps.TextOf(form, "lblStat") = "Carte activée" AndAlso reader.Remove(),
                                     Function() Steps.TextOf(form, "lblStat") = "Aucune carte detectée")
                form.ShowDialog()
                steps.AssertDone()
            End Using
            Assert.All(Shown(form), Sub(text) Assert.Equal("", text))
            Assert.Null(Steps.Photo(form))
        End Using
    End Sub

    <Fact>
    Public Sub AnnulerClosesTheDialogAndReleasesTheReader()
        Using reader As New Reader, form As New FrmMain("C001")
            Using steps As New Steps(Function() Steps.Click(form, "btnCancel"))
                ' Annuler ends the modal loop with DialogResult.Cancel.
                Assert.Equal(DialogResult.Cancel, form.ShowDialog())
                steps.AssertDone()
            End Using
            ' A card goes in after the form has closed. The one-second wait gives the stub reader,
            ' which polls every 200 ms, about five chances to react.
            reader.Insert("dupont")
            Dim until = Date.Now.AddSeconds(1)
            Using steps As New Steps(Function() Date.Now > until)
                ' With no modal loop running, DoEvents pumps messages so that both timers can
                ' tick; the loop ends once the wait step is done.
                Do Until steps.Index = 1
                    Application.DoEvents()
                Loop
            End Using
            ' The status is unchanged and no form has reopened, so the closed form no longer
            ' reacts to the card.
            Assert.Equal("Aucune carte detectée", Steps.TextOf(form, "lblStat"))
            Assert.Empty(Application.OpenForms)
        End Using
    End Sub

End Class
