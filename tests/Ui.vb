Imports System.Data.Common
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh history database, message boxes and file dialogs answered as a
''' user would, and time for the forms' events to run.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Makes a SQLite file from the shipped src/k225.sql in a folder of its own and points the
    ''' program's |DataDirectory| at it.
    ''' </summary>
    Public Function NewDb() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "k225-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Using c As DbConnection = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
            c.ConnectionString = "Data Source=" & Path.Combine(dir, "k225.db")
            c.Open()
            Using cmd As DbCommand = c.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "k225.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Return dir
    End Function

    ''' <summary>Period snID's row as the database holds it now, read through the program's adapter.</summary>
    Public Function Stored(ByVal snID As String) As DataRow
        Dim ds As New k225DataSet()
        Call New k225DataSetTableAdapters.tbTableAdapter().FillBy1(ds.tb)
        Return ds.tb.FindBysnID(snID)
    End Function

    ''' <summary>Stores values into period snID's row by column index, through the program's adapter.</summary>
    Public Sub Store(ByVal snID As String, ByVal ParamArray columnsAndValues() As Object)
        Dim ds As New k225DataSet()
        Dim adapter As New k225DataSetTableAdapters.tbTableAdapter()
        adapter.FillBy1(ds.tb)
        For k As Integer = 0 To columnsAndValues.Length - 1 Step 2
            ds.tb.FindBysnID(snID).Item(columnsAndValues(k)) = columnsAndValues(k + 1)
        Next
        adapter.Update(ds.tb)
    End Sub

    Public Sub Pump(ByVal ms As Integer, Optional ByVal done As Func(Of Boolean) = Nothing)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until AndAlso (done Is Nothing OrElse Not done())
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Runs act while a timer calls tick, as a user would answer what act opens.</summary>
    Private Sub Ticking(ByVal tick As Action(Of Timer), ByVal act As Action)
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub() tick(timer)
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs act while each message box it opens is answered, OK or else Cancel, and returns the
    ''' messages in the order they came.
    ''' </summary>
    Public Function Answering(ByVal act As Action, Optional ByVal ok As Boolean = True) As List(Of String)
        Dim seen As New List(Of String)
        Ticking(Sub(timer)
                    For Each f As Form In Application.OpenForms
                        If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                            seen.Add(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                            f.DialogResult = If(ok, DialogResult.OK, DialogResult.Cancel)
                            Exit For
                        End If
                    Next
                End Sub, act)
        Return seen
    End Function

    ''' <summary>Runs act while the file dialog it opens is given fileName and accepted.</summary>
    Public Sub Choosing(ByVal dialog As FileDialog, ByVal fileName As String, ByVal act As Action)
        Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
        Ticking(Sub(timer)
                    Dim box As ComboBox = field("fileNameComboBox")
                    If box.Visible Then
                        timer.Stop()
                        box.Text = fileName
                        CType(field("openSaveButton"), Button).PerformClick()
                    End If
                End Sub, act)
    End Sub
End Module
