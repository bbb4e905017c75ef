' Stand-in for System.Security's X509Certificate2UI, whose DisplayCertificate opens Windows' own
' certificate dialog and throws NotImplementedException under Mono: the certificate's details are
' shown in a plain modal dialog.
Namespace System.Security.Cryptography.X509Certificates

    Public NotInheritable Class X509Certificate2UI

        Public Shared Sub DisplayCertificate(certificate As X509Certificate2)
            Using dialog As New Form With {.Text = certificate.Subject, .Size = New Size(560, 420), .StartPosition = FormStartPosition.CenterParent}
                dialog.Controls.Add(New TextBox With {.Name = "txtDetails", .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both,
                                                      .Dock = DockStyle.Fill, .Text = certificate.ToString(True)})
                Dim ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom, .DialogResult = DialogResult.OK}
                dialog.Controls.Add(ok)
                dialog.AcceptButton = ok
                dialog.CancelButton = ok
                dialog.ShowDialog()
            End Using
        End Sub

    End Class

End Namespace
