' Stand-in for the framework's business layer, with only the members that InheritanceTest calls.
' Its commands run on the provider and connection string named "DataSource" in the program's config.
Imports System.ComponentModel
Imports System.Configuration
Imports System.Data.Common
Imports System.Runtime.Serialization

Namespace MicroFour.StrataFrame.Business

    Public Enum BusinessCloneDataType
        ClearAndFillFromDefaultView
    End Enum

    Public Class CheckRulesEventArgs
        Inherits EventArgs
    End Class

    Public Class BusinessLayer
        Inherits Component

        'The name of the program's connection string, which also names the provider.
        Private Const DataSourceKey As String = "DataSource"

        Private _currentDataTable As DataTable = New DataTable()

        Public Event CheckRulesOnCurrentRow(ByVal e As CheckRulesEventArgs)
        Public Event SetDefaultValues()
        'Raised whenever the BO gets new data, so that the bound controls show it.
        Friend Event CurrentDataTableRefilled()

        Public Property ParentContainer As ContainerControl
        Public Property SynchronizingObject As ISynchronizeInvoke

        Public Sub New()
            MyBase.New()
        End Sub

        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New()
        End Sub

        Public Overridable ReadOnly Property TableName() As String
            Get
                Return String.Empty
            End Get
        End Property

        Public Overridable ReadOnly Property PrimaryKeyField() As String
            Get
                Return String.Empty
            End Get
        End Property

        Public ReadOnly Property CurrentDataTable() As DataTable
            Get
                Return _currentDataTable
            End Get
        End Property

        'The first row of the loaded data, or Nothing when nothing was loaded.
        Public ReadOnly Property CurrentRow() As DataRow
            Get
                If _currentDataTable.Rows.Count = 0 Then Return Nothing
                Return _currentDataTable.Rows(0)
            End Get
        End Property

        Public Sub FillByPrimaryKey(ByVal primaryKey As Object)
            Using cmd As DbCommand = ProviderFactory().CreateCommand()
                cmd.CommandText = String.Format("Select * From {0} Where {1} = @primaryKey", TableName, PrimaryKeyField)
                AddParameter(cmd, "@primaryKey", primaryKey)
                FillDataTable(cmd)
            End Using
        End Sub

        'Runs the command's text with its parameters on the configured provider and keeps the result.
        Protected Sub FillDataTable(ByVal cmd As DbCommand)
            Dim factory As DbProviderFactory = ProviderFactory()
            Dim table As DataTable = New DataTable(TableName)
            Using conn As DbConnection = factory.CreateConnection(), _
                  providerCmd As DbCommand = factory.CreateCommand(), _
                  adapter As DbDataAdapter = factory.CreateDataAdapter()
                conn.ConnectionString = ConfigurationManager.ConnectionStrings(DataSourceKey).ConnectionString
                providerCmd.Connection = conn
                providerCmd.CommandText = cmd.CommandText
                For Each given As DbParameter In cmd.Parameters
                    AddParameter(providerCmd, given.ParameterName, given.Value)
                Next
                adapter.SelectCommand = providerCmd
                adapter.Fill(table)
            End Using
            SetCurrentDataTable(table)
        End Sub

        Public Sub CopyDataFrom(ByVal source As BusinessLayer, ByVal cloneType As BusinessCloneDataType)
            SetCurrentDataTable(source.CurrentDataTable.DefaultView.ToTable())
        End Sub

        Private Sub SetCurrentDataTable(ByVal table As DataTable)
            _currentDataTable = table
            RaiseEvent CurrentDataTableRefilled()
        End Sub

        Private Shared Function ProviderFactory() As DbProviderFactory
            Return DbProviderFactories.GetFactory(ConfigurationManager.ConnectionStrings(DataSourceKey).ProviderName)
        End Function

        Private Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
            Dim param As DbParameter = cmd.CreateParameter()
            param.ParameterName = name
            param.Value = value
            cmd.Parameters.Add(param)
        End Sub

    End Class

End Namespace
