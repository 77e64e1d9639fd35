' Stand-in for Enterprise Library Data (Microsoft.Practices.EnterpriseLibrary.Data), which no
' package registry here serves. It holds only what the program calls, done on plain ADO.NET through
' the provider that the program's configuration names.
Imports System.Configuration
Imports System.Data
Imports System.Data.Common

Namespace Microsoft.Practices.EnterpriseLibrary.Data

    Public NotInheritable Class DatabaseFactory
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The database of the named connection string of the application's configuration, on the
        ''' provider factory registered under its providerName.
        ''' </summary>
        Public Shared Function CreateDatabase(ByVal name As String) As Database
            Dim settings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(name)
            If settings Is Nothing Then
                Throw New ConfigurationErrorsException("The configuration has no connection string named """ & name & """.")
            End If
            Return New Database(settings.ConnectionString, DbProviderFactories.GetFactory(settings.ProviderName))
        End Function
    End Class

    Public Class Database
        Private ReadOnly m_connectionString As String
        Private ReadOnly m_factory As DbProviderFactory

        Public Sub New(ByVal connectionString As String, ByVal factory As DbProviderFactory)
            m_connectionString = connectionString
            m_factory = factory
        End Sub

        Public ReadOnly Property DbProviderFactory() As DbProviderFactory
            Get
                Return m_factory
            End Get
        End Property

        ''' <summary>A new, closed connection; the caller opens and disposes it.</summary>
        Public Function CreateConnection() As DbConnection
            Dim connection As DbConnection = m_factory.CreateConnection()
            connection.ConnectionString = m_connectionString
            Return connection
        End Function

        Public Function GetStoredProcCommand(ByVal storedProcedureName As String) As DbCommand
            Dim command As DbCommand = GetSqlStringCommand(storedProcedureName)
            command.CommandType = CommandType.StoredProcedure
            Return command
        End Function

        Public Function GetSqlStringCommand(ByVal query As String) As DbCommand
            Dim command As DbCommand = m_factory.CreateCommand()
            command.CommandText = query
            Return command
        End Function

        Public Function GetDataAdapter() As DbDataAdapter
            Return m_factory.CreateDataAdapter()
        End Function

        ''' <summary>
        ''' Fills the command's parameters from the database's own description of the stored
        ''' procedure, through the provider's command builder, on a connection of its own.
        ''' </summary>
        Public Sub DiscoverParameters(ByVal command As DbCommand)
            Using connection As DbConnection = CreateConnection()
                connection.Open()
                command.Connection = connection
                Dim builderType As Type = m_factory.CreateCommandBuilder().GetType()
                builderType.GetMethod("DeriveParameters", New Type() {command.GetType()}).Invoke(Nothing, New Object() {command})
                command.Connection = Nothing
            End Using
        End Sub

        ''' <summary>
        ''' Runs the stored procedure with the values given in the order of its parameters and fills
        ''' the first result into tableNames(0), the second into tableNames(1), and so on.
        ''' </summary>
        Public Sub LoadDataSet(ByVal storedProcedureName As String, ByVal dataSet As DataSet, ByVal tableNames() As String, _
                               ByVal ParamArray parameterValues() As Object)
            Dim command As DbCommand = GetStoredProcCommand(storedProcedureName)
            If parameterValues.Length > 0 Then
                DiscoverParameters(command)
                Dim index As Integer = 0
                For Each parameter As DbParameter In command.Parameters
                    If parameter.Direction <> ParameterDirection.ReturnValue Then
                        parameter.Value = parameterValues(index)
                        index += 1
                    End If
                Next
            End If
            ' Each row is loaded on its own, so that each raises its own change event: under Mono a
            ' bulk fill's single reset leaves a bound list without a current row.
            Using connection As DbConnection = CreateConnection()
                command.Connection = connection
                connection.Open()
                Using reader As DbDataReader = command.ExecuteReader()
                    Dim index As Integer = 0
                    Do
                        Dim table As DataTable = dataSet.Tables(tableNames(index))
                        Dim columns(reader.FieldCount - 1) As DataColumn
                        For i As Integer = 0 To reader.FieldCount - 1
                            columns(i) = table.Columns(reader.GetName(i))
                        Next
                        While reader.Read()
                            Dim values(table.Columns.Count - 1) As Object
                            For i As Integer = 0 To columns.Length - 1
                                If columns(i) IsNot Nothing Then values(columns(i).Ordinal) = reader.GetValue(i)
                            Next
                            table.LoadDataRow(values, LoadOption.OverwriteChanges)
                        End While
                        index += 1
                    Loop While index < tableNames.Length AndAlso reader.NextResult()
                End Using
            End Using
        End Sub

        Public Function ExecuteNonQuery(ByVal command As DbCommand, ByVal transaction As DbTransaction) As Integer
            PrepareCommand(command, transaction)
            Return command.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar(ByVal command As DbCommand, ByVal transaction As DbTransaction) As Object
            PrepareCommand(command, transaction)
            Return command.ExecuteScalar()
        End Function

        Private Shared Sub PrepareCommand(ByVal command As DbCommand, ByVal transaction As DbTransaction)
            command.Connection = transaction.Connection
            command.Transaction = transaction
        End Sub
    End Class
End Namespace
