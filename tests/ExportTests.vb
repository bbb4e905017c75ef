Imports System.Configuration
Imports MySqlConnector

''' <summary>
''' Each test deletes its contact's row first, drives FrmMain through Steps, and then reads the
''' contact table directly over MySqlConnector. It uses the same "Contacts" connection string that
''' Common.Db is built from.
''' </summary>
Public Class ExportTests

    ' Runs the SQL on the contact of that code; returns the first row, or Nothing.
    Private Shared Function Contact(sql As String, code As String) As Object()
        ' The verb is prefixed to a fixed clause: "DELETE" gives "DELETE FROM contact WHERE
        ' co_code = @co_code", and "SELECT *" gives the matching select. A DELETE yields no row to
        ' read, so it returns Nothing.
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("Contacts").ConnectionString),
              command As New MySqlCommand(sql & " FROM contact WHERE co_code = @co_code", connection)
            command.Parameters.AddWithValue("@co_code", code)
            connection.Open()
            Using reader = command.ExecuteReader()
                If Not reader.Read() Then Return Nothing
                ' VB sizes arrays by upper bound, so a 12-column row gives values(11), indices 0
                ' to 11.
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function

    ' The sessions of the contacts' user besides this one, once the pools have closed their idle ones:
    ' what is left is held by a connection that was never closed.
    Private Shared Function OpenSessions() As Long
        ' Pooling=false keeps the counting connection out of the pools, and the CONNECTION_ID()
        ' filter leaves it out of its own count.
        MySqlConnection.ClearAllPools()
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("Contacts").ConnectionString & ";Pooling=false"),
              command As New MySqlCommand("SELECT COUNT(*) FROM information_schema.PROCESSLIST WHERE USER = 'eid' AND ID <> CONNECTION_ID()", connection)
            connection.Open()
            Return CLng(command.ExecuteScalar())
        End Using
    End Function

    <Fact>
    Public Sub ExportStoresTheShownCardUnderTheContactsCode()
        ' A row left by an earlier run would let the fourth step pass before the export has stored
        ' anything.
        Contact("DELETE", "T001")
        Using reader As New Reader, form As New FrmMain("T001")
            Dim photo As Byte() = Nothing
            ' The steps run in order: insert the card, close the certificate dialog that
            ' activation opens, click OK once the status is activated, keep the shown photo and
            ' wait for the row, then require that no session was left open.
            Using steps As New Steps(Function() reader.Insert("janssens"),
                                     Function() Steps.CloseCertificate() IsNot Nothing,
                                     Function() Steps.TextOf(form, "lblStat") = "Carte activée" AndAlso Steps.Click(form, "btnOK"),
                                     Function()
                                         ' ImageConverter turns the shown Image into a byte array.
                                         ' Row(11) is later compared with it.
                                         photo = CType(New ImageConverter().ConvertTo(Steps.Photo(form), GetType(Byte())), Byte())
                                         Return Contact("SELECT *", "T001") IsNot Nothing
                                     End Function,
                                     Function() OpenSessions() = 0)
                form.ShowDialog()
                steps.AssertDone()
            End Using
            Dim row = Contact("SELECT *", "T001")
            ' Only the first eleven columns are compared here; the twelfth, index 11, is checked
            ' against the photo bytes.
            Assert.Equal({"T001", "", "Pieter", "Janssens", "Gent", New Date(1972, 2, 12), "72021254321", "BE", "Gent", "9000", "Veldstraat 7 bus 2"},
                         row.Take(11).ToArray())
            Assert.Equal(photo, row(11))
        End Using
    End Sub

    <Fact>
    Public Sub ExportWithNoCardShowsTheErrorAndStoresNothing()
        Contact("DELETE", "T002")
        Using reader As New Reader, form As New FrmMain("T002")
            Dim message As String = Nothing
            ' OK is clicked with no card inserted. The second step waits until a message box is
            ' open and keeps its text.
            Using steps As New Steps(Function() Steps.Click(form, "btnOK"),
                                     Function()
                                         message = Steps.MessageBoxText()
                                         Return message IsNot Nothing
                                     End Function)
                form.ShowDialog()
                steps.AssertDone()
            End Using
            Assert.NotEmpty(message)
            ' With no card read, no contact row may exist afterwards.
            Assert.Null(Contact("SELECT *", "T002"))
        End Using
    End Sub

End Class
