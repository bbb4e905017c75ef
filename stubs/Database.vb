' Stand-in for the Enterprise Library data block's Database and DatabaseFactory, which no package
' registry here serves: only the members that the project calls, handing on to ADO.NET.
Imports System.Configuration
Imports System.Data.Common

Namespace Microsoft.Practices.EnterpriseLibrary.Data

    Public Class Database

        Private ReadOnly m_connectionString As String
        Private ReadOnly m_factory As DbProviderFactory

        Public Sub New(connectionString As String, factory As DbProviderFactory)
            m_connectionString = connectionString
            m_factory = factory
        End Sub

        Public Function GetStoredProcCommand(storedProcedureName As String) As DbCommand
            Dim command = m_factory.CreateCommand()
            command.CommandType = CommandType.StoredProcedure
            command.CommandText = storedProcedureName
            Return command
        End Function

        Public Sub AddInParameter(command As DbCommand, name As String, dbType As DbType, value As Object)
            Dim parameter = command.CreateParameter()
            parameter.ParameterName = name
            parameter.DbType = dbType
            parameter.Direction = ParameterDirection.Input
            parameter.Value = If(value, DBNull.Value)
            command.Parameters.Add(parameter)
        End Sub

        ' The connection is opened for the reader and closed with it.
        Public Function ExecuteReader(command As DbCommand) As IDataReader
            Dim connection = m_factory.CreateConnection()
            connection.ConnectionString = m_connectionString
            connection.Open()
            command.Connection = connection
            Return command.ExecuteReader(CommandBehavior.CloseConnection)
        End Function

    End Class

    Public NotInheritable Class DatabaseFactory

        ' The Database of the connection string of that name in the application's config.
        Public Shared Function CreateDatabase(name As String) As Database
            Dim settings = ConfigurationManager.ConnectionStrings(name)
            Return New Database(settings.ConnectionString, DbProviderFactories.GetFactory(settings.ProviderName))
        End Function

    End Class

End Namespace
