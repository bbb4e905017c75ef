Imports Microsoft.Practices.EnterpriseLibrary.Data

Public Class Common

    ' The contacts' database, from the connection string "Contacts" of the calling application's config.
    Public Shared ReadOnly Db As Database = DatabaseFactory.CreateDatabase("Contacts")

End Class
