''' <summary>
''' Drives the main window through the fixture: each test starts it as the default instance, and
''' some first write a simulator file so that the stub's constructor succeeds. Without a file the
''' stub throws at once, so the first test can check the failure title and timer right after start.
''' With a file, the stub's open and data replies reach the window only when messages are pumped, so
''' assertions on labels come after a Pump on a condition. Browser navigation is checked through the
''' list of recorded addresses, not a page engine.
''' </summary>
Public Class MainWindowTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsEveryStationAndThatNoSimulatorAnswered()
        Dim main As WindowsApplication1.Form1 = StartMainWindow()

        Assert.Same(WindowsApplication1.My.MyProject.Forms.Form1, main)
        Assert.Equal(3, main.StationsDataGridView.Rows.Count)
        Assert.Equal("Failed to connect", main.Text)
        Assert.True(main.Timer2.Enabled)
        Assert.Equal(900000, main.Timer2.Interval)
    End Sub

    <Fact>
    Public Sub SimulatorDataShowsFrequencyAndPosition()
        Simulator("118300", "51.5", "-0.4")
        Dim main As WindowsApplication1.Form1 = StartMainWindow()
        ' The label shows "N/A" until the first data reply has been handled.
        Pump(Function() main.Label1.Text <> "N/A")

        Assert.Equal("Connected to FSX", main.Text)
        Assert.Equal("118.300", main.Label1.Text)
        Assert.Equal("51.5", main.Label11.Text)
        Assert.Equal("-0.4", main.Label12.Text)

        main.Close()
        Assert.Equal("Connection closed", main.Text)
    End Sub

    <Fact>
    Public Sub SimulatorExceptionIsShownAndItsQuitClosesTheConnection()
        Dim file As String = Simulator("118300", "51.5", "-0.4")
        Dim main As WindowsApplication1.Form1 = StartMainWindow()
        Pump(Function() main.Text = "Connected to FSX")
        ' Drops the COM AVAILABLE line, so the next request whose definition names it makes the
        ' stub post exception 7, its NAME_UNRECOGNIZED.
        IO.File.WriteAllLines(file, {"COM ACTIVE FREQUENCY:1=118300", "PLANE LATITUDE=51.5", "PLANE LONGITUDE=-0.4"})
        Pump(Function() main.Text.StartsWith("Exception"))

        Assert.Equal("Exception received: 7", main.Text)

        ' With the file gone, the stub's next request posts a bare SIMCONNECT_RECV, which
        ' ReceiveMessage raises as a quit.
        IO.File.Delete(file)
        Pump(Function() main.Text = "Connection closed")
        Assert.Equal("Connection closed", main.Text)
    End Sub

    <Fact>
    Public Sub NewFrequencyOpensTheFirstStationInRangeAndPassesOverOneBeyond()
        ' FAR and NEAR both use 121.800, but only NEAR (51.6, -0.5) lies close to 51.5, -0.4; FAR
        ' sits at 40, -70.
        Simulator("121800", "51.5", "-0.4")
        Dim main As WindowsApplication1.Form1 = StartMainWindow()
        Dim opened As List(Of String) = Addresses(main.MyWebbrowser)
        Pump(Function() main.Label1.Text = "121.800")

        Assert.Equal("121.800", main.FrequencyToolStripTextBox.Text)
        Assert.Equal(2, main.StationsDataGridView.Rows.Count)
        Assert.Contains("http://near.test/", opened)
        Assert.DoesNotContain("http://far.test/", opened)
    End Sub

    <Fact>
    Public Sub DistanceOfOneDegreeOfLatitudeIsSixtyNauticalMiles()
        Dim main As WindowsApplication1.Form1 = StartMainWindow()
        main.Label11.Text = "51"
        main.Label12.Text = "-0.46"
        ' Worked case: 51 to 52 degrees at the same longitude is one degree of latitude, so the
        ' label reads 60 nautical miles to two decimals.
        main.Label10.Text = "52"
        main.Label13.Text = "-0.46"

        main.distance()

        Assert.Equal("60.00", main.Label9.Text)
    End Sub

    <Fact>
    Public Sub SearchShowsTheStationsOnTheFrequencyAndAnEmptyBoxShowsAll()
        Dim main As WindowsApplication1.Form1 = StartMainWindow()

        main.FrequencyToolStripTextBox.Text = "121.800"
        main.FillByFrequencyToolStripButton.PerformClick()
        Assert.Equal(2, main.StationsDataGridView.Rows.Count)

        main.FrequencyToolStripTextBox.Text = "130.000"
        main.FillByFrequencyToolStripButton.PerformClick()
        Assert.Equal(0, main.StationsDataGridView.Rows.Count)

        ' An empty box brings back all three seeded stations, not an empty search.
        main.FrequencyToolStripTextBox.Text = ""
        main.FillByFrequencyToolStripButton.PerformClick()
        Assert.Equal(3, main.StationsDataGridView.Rows.Count)
    End Sub

    <Fact>
    Public Sub DoubleClickInTheGridAndTheLinkOpenTheirAddresses()
        Dim main As WindowsApplication1.Form1 = StartMainWindow()
        Dim opened As List(Of String) = Addresses(main.MyWebbrowser)

        main.Label11.Text = "51.5"
        main.Label12.Text = "-0.4"
        main.StationsDataGridView.CurrentCell = main.StationsDataGridView(1, 0)
        ' Drops any address recorded at start, so only the double-click (row 0, EGLL) and the link
        ' are counted, in that order.
        opened.Clear()
        Raise(main.StationsDataGridView, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        Raise(main.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(main.LinkLabel1.Links(0)))

        Assert.Equal({"http://egll.test/", "http://www.liveatc.net"}, opened)
    End Sub
End Class
