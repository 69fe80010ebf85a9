Imports System.IO
Imports My_DVD_Album

' The tests share the program's settings and one search service, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module TestSupport

    Private m_ServiceStarted As Boolean

    ''' <summary>
    ''' Points |DataDirectory| at a new folder whose database is made from the shipped schema and
    ''' holds one DVD for each title.
    ''' </summary>
    Friend Sub UseNewDatabase(ByVal ParamArray titles() As String)
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Using connection As New Mono.Data.Sqlite.SqliteConnection(My_DVD_Album.My.Settings.Connection), command As Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
            command.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DVDCollectionDatabase.sql"))
            connection.Open()
            command.ExecuteNonQuery()
        End Using
        Dim adapter As New DVDCollectionDataSetTableAdapters.DVDsTableAdapter
        For Each title As String In titles
            adapter.Insert("ASIN " & title, title, "Director of " & title, "Cast of " & title, "Studio", "2001-01-01")
        Next
    End Sub

    ''' <summary>
    ''' Starts the stand-in search service in this process and points the AmazonUrlEN setting at it.
    ''' </summary>
    Friend Sub StartSearchService()
        If m_ServiceStarted Then Return
        My_DVD_Album.My.Settings("AmazonUrlEN") = "http://127.0.0.1:8732/onca/soap?Service=AWSECommerceService"
        Dim listener As New System.Net.HttpListener
        listener.Prefixes.Add("http://127.0.0.1:8732/")
        listener.Start()
        Dim server As New Threading.Thread(Sub() AmazonService.Program.Serve(listener))
        server.IsBackground = True
        server.Start()
        m_ServiceStarted = True
    End Sub

    Friend Function ShowMainForm() As MainForm
        Dim form As New MainForm
        form.Show()
        Application.DoEvents()
        Return form
    End Function
End Module
