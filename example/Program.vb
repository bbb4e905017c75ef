Imports Miridor.BeidReader.Com

''' <summary>
''' Opens the card reader dialog for one contact.
''' </summary>
Module Program

    ' Usage: Example.exe <co_code>
    Sub Main(args As String())
        Using form As New FrmMain(args(0))
            ' Modal: Main ends, and the form is disposed, once the dialog closes.
            form.ShowDialog()
        End Using
    End Sub

End Module
