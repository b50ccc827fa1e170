Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test gets a database of its own, made from the program's schema, and closes its windows.
Public MustInherit Class FormTest
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder under the temp path; xUnit builds a new instance for each test, so no
    ''' two tests share a database file.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    ' Identifier, Type, Frequency, address, Lat, Lon
    Protected Shared ReadOnly Stations As String()() = {
        New String() {"EGLL", "Tower", "118.300", "http://egll.test/", "51.47", "-0.46"},
        New String() {"FAR", "Tower", "121.800", "http://far.test/", "40", "-70"},
        New String() {"NEAR", "App", "121.800", "http://near.test/", "51.6", "-0.5"}}

    ''' <summary>
    ''' Order matters: the folder must exist before the schema runs, and DataDirectory is the
    ''' AppDomain value that |DataDirectory| in a connection string expands to, with the trailing
    ''' separator keeping the result a folder path.
    ''' </summary>
    Protected Sub New()
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder & IO.Path.DirectorySeparatorChar)
        ' The variable is process-wide and may be left set by an earlier test; clearing it makes
        ' the stub's constructor throw unless the test calls Simulator.
        Environment.SetEnvironmentVariable("SIMCONNECT_STUB_FILE", Nothing)
        Query(IO.File.ReadAllText("AviationVoice.sql"))
        For Each station As String() In Stations
            ' Each station's six strings bind to @p0 to @p5 in the column order listed above,
            ' giving IDs in the order EGLL, FAR, NEAR.
            Query("INSERT INTO stations (Identifier, Type, Frequency, address, Lat, Lon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)", station)
        Next
    End Sub

    ' Runs SQL on the database file and returns the first column of each row, joined by commas.
    Protected Function Query(ByVal sql As String, ParamArray values() As String) As String
        ' A new connection per call; SQLite creates the file on the first open, which is how the
        ' schema script gets its database.
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(folder, "AviationVoice.db"))
            connection.Open()
            Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim rows As New List(Of String)
                ' For statements that return no rows, such as the schema and inserts, the loop
                ' adds nothing and the result is the empty string.
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        rows.Add(reader(0).ToString())
                    End While
                End Using
                ' For example, rows EGLL, NEAR and EGKR come back as "EGLL,NEAR,EGKR".
                Return String.Join(",", rows)
            End Using
        End Using
    End Function

    ' The simulator stand-in's file: COM1 in kHz and the position in degrees.
    Protected Function Simulator(ByVal com1 As String, ByVal latitude As String, ByVal longitude As String) As String
        Dim file As String = IO.Path.Combine(folder, "simulator.txt")
        ' The mixed-case longitude name relies on the stub matching names without regard to case;
        ' a test drops COM AVAILABLE to provoke an exception.
        IO.File.WriteAllLines(file, {"COM ACTIVE FREQUENCY:1=" & com1, "PLANE LATITUDE=" & latitude, "Plane Longitude=" & longitude, "COM AVAILABLE=1"})
        ' Set after the file is written, so the stub's constructor finds it.
        Environment.SetEnvironmentVariable("SIMCONNECT_STUB_FILE", file)
        Return file
    End Function

    ' Runs the window messages and timers until the condition holds.
    Protected Shared Sub Pump(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Double = 5)
        ' The loop always runs at least once and returns quietly on timeout, leaving the following
        ' assertion to fail.
        Dim until As Date = Date.Now.AddSeconds(seconds)
        Do
            ' Runs the BeginInvoke calls queued by the stub's Post, which is how its replies reach
            ' the window, and any due timers.
            Application.DoEvents()
            If condition() Then Return
            Threading.Thread.Sleep(20)
        Loop While Date.Now < until
    End Sub

    ' Shows the main window as the program does: the default instance, made by My.Application.
    Protected Shared Function StartMainWindow() As WindowsApplication1.Form1
        Dim app As Object = WindowsApplication1.My.MyProject.Application
        ' OnCreateMainForm and MainForm are protected members of the generated My application, so
        ' reflection is needed; this yields the default Form1 instance, not a new one.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim main As WindowsApplication1.Form1 = app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
        main.Show()
        ' Lets the messages queued by Show and Load run before the test goes on.
        Application.DoEvents()
        Return main
    End Function

    Protected Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' Calls a protected On-method to stand in for a user action; a misspelled name makes
        ' GetMethod return Nothing and Invoke fail.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    ' Mono's browser has no page engine here: its engine is replaced by one that records each address.
    Protected Shared Function Addresses(ByVal browser As WebBrowser) As List(Of String)
        ' The field is declared on WebBrowser's base class, so it is looked up there.
        Dim host As FieldInfo = GetType(WebBrowser).BaseType.GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim engine As New RecordingEngine(host.FieldType)
        host.SetValue(browser, engine.GetTransparentProxy())
        ' The caller gets the live list, so later navigations appear in it as they happen.
        Return engine.Addresses
    End Function

    Private Class RecordingEngine
        Inherits RealProxy
        Public Addresses As New List(Of String)
        Private navigation As RecordingEngine

        Public Sub New(ByVal type As Type)
            MyBase.New(type)
        End Sub

        Public Overrides Function Invoke(ByVal message As IMessage) As IMessage
            Dim methodCall As IMethodCallMessage = message
            Dim method As MethodInfo = methodCall.MethodBase
            Dim result As Object = Nothing
            If method.Name = "get_Navigation" Then
                ' Made once and reused, sharing this engine's list, so a Go on the navigation
                ' object lands in the same addresses.
                If navigation Is Nothing Then navigation = New RecordingEngine(method.ReturnType) With {.Addresses = Addresses}
                result = navigation.GetTransparentProxy()
            ElseIf method.Name = "Go" AndAlso TypeOf methodCall.GetArg(0) Is String Then
                Addresses.Add(methodCall.GetArg(0))
            ElseIf method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
                result = Activator.CreateInstance(method.ReturnType)
            End If
            Return New ReturnMessage(result, Nothing, 0, methodCall.LogicalCallContext, methodCall)
        End Function
    End Class

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the forms first, since closing a form removes it from OpenForms during the
        ' loop.
        For Each window As Form In Application.OpenForms.Cast(Of Form).ToList()
            window.Close()
        Next
        Application.DoEvents()
    End Sub
End Class
