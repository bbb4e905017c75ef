Imports System.Configuration
Imports MySqlConnector

Public Class ExportTests

    ' The contact's stored row, or Nothing.
    Private Shared Function Stored(code As String) As Object()
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("Contacts").ConnectionString),
              command As New MySqlCommand("SELECT * FROM contact WHERE co_code = @co_code", connection)
            command.Parameters.AddWithValue("@co_code", code)
            connection.Open()
            Using reader = command.ExecuteReader()
                If Not reader.Read() Then Return Nothing
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function

    Private Shared Sub Delete(code As String)
        Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("Contacts").ConnectionString),
              command As New MySqlCommand("DELETE FROM contact WHERE co_code = @co_code", connection)
            command.Parameters.AddWithValue("@co_code", code)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub ExportStoresTheShownCardUnderTheContactsCode()
        Delete("T001")
        Using reader As New Reader, form As New FrmMain("T001")
            Dim photo As Byte() = Nothing
            Using steps As New Steps(Function() reader.Insert("janssens"),
                                     Function() Steps.CloseCertificate() IsNot Nothing,
                                     Function() Steps.TextOf(form, "lblStat") = "Carte activée" AndAlso Steps.Click(form, "btnOK"),
                                     Function()
                                         photo = CType(New ImageConverter().ConvertTo(Steps.Photo(form), GetType(Byte())), Byte())
                                         Return Stored("T001") IsNot Nothing
                                     End Function)
                form.ShowDialog()
                steps.AssertDone()
            End Using
            Dim row = Stored("T001")
            Assert.Equal({"T001", "", "Pieter", "Janssens", "Gent", New Date(1972, 2, 12), "72021254321", "BE", "Gent", "9000", "Veldstraat 7 bus 2"},
                         row.Take(11).ToArray())
            Assert.Equal(photo, row(11))
        End Using
    End Sub

    <Fact>
    Public Sub ExportWithNoCardShowsTheErrorAndStoresNothing()
        Delete("T002")
        Using reader As New Reader, form As New FrmMain("T002")
            Dim message As String = Nothing
            Using steps As New Steps(Function() Steps.Click(form, "btnOK"),
                                     Function()
                                         message = Steps.MessageBoxText()
                                         Return message IsNot Nothing
                                     End Function)
                form.ShowDialog()
                steps.AssertDone()
            End Using
            Assert.NotEmpty(message)
            Assert.Null(Stored("T002"))
        End Using
    End Sub

End Class
