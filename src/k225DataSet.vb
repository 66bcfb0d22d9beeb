Imports System.Configuration
Imports System.Data.Common

''' <summary>
''' The history database: table tb, one row per period, every column text.
''' </summary>
Partial Public Class k225DataSet
    Inherits DataSet

    ''' <summary>
    ''' Created with the data set and added to its Tables in the constructor. The tb property
    ''' returns this same instance, so everything that uses tb shares one table.
    ''' </summary>
    Private ReadOnly tableTb As New tbDataTable()

    Public Sub New()
        Me.DataSetName = "k225DataSet"
        Me.Tables.Add(tableTb)
    End Sub

    Public ReadOnly Property tb() As tbDataTable
        Get
            Return tableTb
        End Get
    End Property

    Partial Public Class tbDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("tb")
            ' Rows are read by position as well as by name, so this order fixes the indexes: 1 is
            ' award, 3 yn_kfirst, 15 knum_how, 16 yn_knums, 27 cnums. Every column is String, so
            ' counts and marks are stored as text.
            For Each name As String In New String() {"snID", "award", "kfirst", "yn_kfirst", "kmiddle", "yn_kmiddle", "kend", "yn_kend", _
                    "khewei", "yn_khewei", "ksouweihe", "yn_ksouweihe", "k24cha", "yn_24cha", "knums", "knum_how", "yn_knums", _
                    "cwei", "howwei", "yn_cwei", "kzuhe1", "yn_kzuhe1", "kzuhe2", "yn_kzuhe2", "kzuhe3", "yn_kzuhe3", _
                    "comenum", "cnums", "yn_comenum", "worrytotal"}
                Me.Columns.Add(name, GetType(String))
            Next
            ' The key on snID makes Rows.Find work and rejects a second row for the same period.
            ' It also lets Fill merge a row it reads again into the existing row instead of adding
            ' a copy.
            Me.PrimaryKey = New DataColumn() {Me.Columns("snID")}
        End Sub

        ''' <summary>
        ''' Returns Nothing when no row has that period.
        ''' </summary>
        Public Function FindBysnID(ByVal snID As String) As DataRow
            Return Me.Rows.Find(snID)
        End Function
    End Class
End Class

Namespace k225DataSetTableAdapters

    ''' <summary>
    ''' Reads and writes table tb through the provider and connection string of the config's
    ''' connection string entry DORTARIA.My.MySettings.k225ConnectionString.
    ''' </summary>
    Partial Public Class tbTableAdapter
        Inherits System.ComponentModel.Component

        Private _clearBeforeFill As Boolean = True

        Public Property ClearBeforeFill() As Boolean
            Get
                Return _clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                _clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' Builds a new connection and adapter on each call from the config entry's provider name.
        ''' The connection is left closed, so Fill and Update open and close it themselves.
        ''' </summary>
        Private Function CreateAdapter() As DbDataAdapter
            Dim entry As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("DORTARIA.My.MySettings.k225ConnectionString")
            Dim factory As DbProviderFactory = DbProviderFactories.GetFactory(entry.ProviderName)
            Dim connection As DbConnection = factory.CreateConnection()
            connection.ConnectionString = entry.ConnectionString
            Dim adapter As DbDataAdapter = factory.CreateDataAdapter()
            adapter.SelectCommand = connection.CreateCommand()
            adapter.SelectCommand.CommandText = "SELECT * FROM tb ORDER BY snID"
            ' The builder is not returned, but it stays attached to the adapter and generates,
            ' from the SELECT, the insert, update and delete commands that Update needs.
            Dim builder As DbCommandBuilder = factory.CreateCommandBuilder()
            builder.DataAdapter = adapter
            Return adapter
        End Function

        ''' <summary>All rows of tb in period order.</summary>
        Public Function FillBy1(ByVal dataTable As k225DataSet.tbDataTable) As Integer
            ' Clearing first drops rows that exist only in memory, along with any unsaved edits.
            ' With clearing off, Fill merges rows by snID.
            If _clearBeforeFill Then
                dataTable.Clear()
            End If
            ' Disposing both objects releases the connection. The count is the number of rows Fill
            ' added or refreshed.
            Using adapter As DbDataAdapter = CreateAdapter(), connection As DbConnection = adapter.SelectCommand.Connection
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>Writes the changed rows of dataTable back to tb.</summary>
        Public Function Update(ByVal dataTable As k225DataSet.tbDataTable) As Integer
            Using adapter As DbDataAdapter = CreateAdapter(), connection As DbConnection = adapter.SelectCommand.Connection
                Return adapter.Update(dataTable)
            End Using
        End Function
    End Class
End Namespace
