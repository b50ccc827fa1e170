' Polls the flight simulator through SimConnect for the user aircraft's COM1 frequency and
' position, and uses them to filter a stations table and measure the distance to a station.
' Form1_Load opens the connection and registers the handlers and data definition. The open reply
' enables Timer1, whose ticks request data that SimConnect announces with a window message;
' DefWndProc catches that message and ReceiveMessage turns it into handler calls. The data handler
' writes labels, and changes to those labels drive the frequency filter, the distance calculation
' and moves along the station records. fsx_simconnect is the shared state: closeConnection
' disposes it and sets it to Nothing, and the timer and message paths check for Nothing first.
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices


Public Class Form1

    'User-defined win32 event
    Const WM_USER_SIMCONNECT As Integer = &H402

    'SimConnect object
    Dim fsx_simconnect As Microsoft.FlightSimulator.SimConnect.SimConnect = Nothing

    'Data structures and enumerations needed for SimProp requests



    Private line = 0
    Public enum DataRequests
        ''' <summary>
        ''' The ID sent with each RequestDataOnSimObjectType call, which the data handler compares
        ''' against to recognise its reply.
        ''' </summary>
        Request_1 = 1
    End Enum
    Public enum StructDefinitions
        Struct1
    End Enum
    ''' <summary>
    ''' Pack=1 sequential layout; the fields follow AddToDataDefinition order (datum IDs 0 to 3),
    ''' so reordering either side mismatches the values.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi, Pack:=1)> _
    Structure Struct1
        Public Com1A As Double
        Public Lat As Double
        Public Lon As Double
        Public ComAvailable As Double
    End Structure
    Private Latitude As String
    Private Longitude As String

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        DataForm.Show()


    End Sub

    'Simple constructor to set variables
    Public Sub New()
        MyBase.New()

        'Set the form up for user input
        InitializeComponent()

    End Sub

    'Initialise the simconnect client data requests and the command
    '- called only after a successful SimConnect_Open
    '
    Private Sub initDataRequest()

        'SimConnect event handlers for open, quit and exceptions
        '

        AddHandler fsx_simconnect.OnRecvOpen, New Microsoft.FlightSimulator.SimConnect.SimConnect.RecvOpenEventHandler(AddressOf fsx_simconnect_OnRecvOpen)
        ' On quit the handler disposes the connection, so later timer ticks skip the request.
        AddHandler fsx_simconnect.OnRecvQuit, New Microsoft.FlightSimulator.SimConnect.SimConnect.RecvQuitEventHandler(AddressOf fsx_simconnect_OnRecvQuit)
        AddHandler fsx_simconnect.OnRecvException, New Microsoft.FlightSimulator.SimConnect.SimConnect.RecvExceptionEventHandler(AddressOf fsx_simconnect_OnRecvException)

        'Add definitions for the active COM frequency and the plane position
        '
        fsx_simconnect.AddToDataDefinition(StructDefinitions.Struct1, "COM ACTIVE FREQUENCY:1", "KHz", SIMCONNECT_DATATYPE.FLOAT64, 0.0F, 0)
        ' Datum IDs 1 to 3 place these values in the Lat, Lon and ComAvailable fields of Struct1.
        fsx_simconnect.AddToDataDefinition(StructDefinitions.Struct1, "Plane Latitude", "Degrees", SIMCONNECT_DATATYPE.FLOAT64, 0.0F, 1)
        fsx_simconnect.AddToDataDefinition(StructDefinitions.Struct1, "Plane LONGITUDE", "Degrees", SIMCONNECT_DATATYPE.FLOAT64, 0.0F, 2)
        fsx_simconnect.AddToDataDefinition(StructDefinitions.Struct1, "COM AVAILABLE", "KHz", SIMCONNECT_DATATYPE.FLOAT64, 0.0F, 3)

        'IMPORTANT: register it with the simconnect managed wrapper marshaller
        'If you skip this step, you will only receive a uint in the .dwData field.
        fsx_simconnect.RegisterDataDefineStruct(Of Struct1)(StructDefinitions.Struct1)

        'Catch the simobject data 
        AddHandler fsx_simconnect.OnRecvSimobjectDataBytype, New Microsoft.FlightSimulator.SimConnect.SimConnect.RecvSimobjectDataBytypeEventHandler(AddressOf fsx_simconnect_OnRecvSimobjectDataBytype)

    End Sub


    Private Sub fsx_simconnect_OnRecvOpen(ByVal sender As Microsoft.FlightSimulator.SimConnect.SimConnect, ByVal data As Microsoft.FlightSimulator.SimConnect.SIMCONNECT_RECV_OPEN)
        Me.Text = "Connected to FSX"
        ' Polling starts only after the server confirms the open, so no request is sent before the
        ' connection exists.
        Timer1.Enabled = True
    End Sub

    Private Sub fsx_simconnect_OnRecvQuit(ByVal sender As Microsoft.FlightSimulator.SimConnect.SimConnect, ByVal data As Microsoft.FlightSimulator.SimConnect.SIMCONNECT_RECV)
        Me.Text = "FSX has exited"
        ' fsx_simconnect is Nothing after this, which also keeps the later FormClosed call from
        ' disposing it twice.
        closeConnection()
    End Sub

    Private Sub fsx_simconnect_OnRecvException(ByVal sender As Microsoft.FlightSimulator.SimConnect.SimConnect, ByVal data As Microsoft.FlightSimulator.SimConnect.SIMCONNECT_RECV_EXCEPTION)
        Me.Text = "Exception received: " & data.dwException.ToString
    End Sub

    Private Sub fsx_simconnect_OnRecvSimobjectDataBytype(ByVal sender As Microsoft.FlightSimulator.SimConnect.SimConnect, ByVal data As Microsoft.FlightSimulator.SimConnect.SIMCONNECT_RECV_SIMOBJECT_DATA_BYTYPE)
        If data.dwRequestID = DataRequests.Request_1 Then
            ' Because Struct1 is registered, dwData(0) arrives as the marshalled structure rather
            ' than a raw number.
            Dim s1 As Struct1 = CType(data.dwData(0), Struct1)
            ' Invariant text with a '.', which Val reads back: the frequency in MHz (stations store
            ' it the same way, 118.300) and the position in decimal degrees.
            Latitude = s1.Lat.ToString("0.######", Globalization.CultureInfo.InvariantCulture)
            Longitude = s1.Lon.ToString("0.######", Globalization.CultureInfo.InvariantCulture)
            Label11.Text = Latitude
            Label12.Text = Longitude
            ' The value arrives in KHz, so 118300 becomes the text 118.300. Setting Label1 raises
            ' Label1_TextChanged, which re-filters the stations.
            Label1.Text = (s1.Com1A / 1000).ToString("0.000", Globalization.CultureInfo.InvariantCulture)
        End If
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'Dispose serverconnection 
        closeConnection()

    End Sub

    Private Sub closeConnection()

        ' The guard makes this safe to reach from both the quit handler and FormClosed.
        If Not fsx_simconnect Is Nothing Then
            'Dispose threads and serverconnection
            fsx_simconnect.Dispose()
            fsx_simconnect = Nothing

            Me.Text = "Connection closed"

        End If

    End Sub

    'Override the DefWndProc function to intercept any windows messages from FSX 
    '- in this example, the WM_USER_SIMCONNECT message
    '
    Protected Overrides Sub DefWndProc(ByRef m As System.Windows.Forms.Message)

        ' This ID must equal the one passed to the SimConnect constructor in Form1_Load. Other
        ' messages go to the base handler, and this one is consumed here.
        If m.Msg = WM_USER_SIMCONNECT Then

            If Not fsx_simconnect Is Nothing Then
                'Receive data from the simconnect server
                fsx_simconnect.ReceiveMessage()

            End If
        Else
            MyBase.DefWndProc(m)
        End If

    End Sub

    'Establish connection
    '
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' All stations are loaded before connecting, so the grid has rows even if the simulator is
        ' not running.
        Me.StationsTableAdapter.Fill(Me.AviationVoiceDataSet.stations)

        If fsx_simconnect Is Nothing Then

            Try
                ' The form's handle and WM_USER_SIMCONNECT tell SimConnect which window to notify
                ' when data is waiting. If the constructor throws, fsx_simconnect stays Nothing
                ' and no handlers are added.
                fsx_simconnect = New Microsoft.FlightSimulator.SimConnect.SimConnect(" VB Managed Data Request", Me.Handle, WM_USER_SIMCONNECT, Nothing, 0)
                initDataRequest()

                Me.Text = "Connection request sent ..."

            Catch ex As Exception
                Me.Text = "Failed to connect"
            End Try

        Else

            Me.Text = "Error - try again"

            closeConnection()

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If Not fsx_simconnect Is Nothing Then
            ' Radius 0 with the USER type returns only the user's aircraft. The reply arrives
            ' later through DefWndProc, so the distance() call below uses the labels from the
            ' previous reply.
            fsx_simconnect.RequestDataOnSimObjectType(DataRequests.Request_1, StructDefinitions.Struct1, 0, SIMCONNECT_SIMOBJECT_TYPE.USER)
        End If
        distance()
    End Sub

    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        ' The frequency filter runs only when the label's text changes, so an unchanged frequency
        ' does not re-query the table.
        FrequencyToolStripTextBox.Text = Label1.Text
        FillByFrequencyToolStripButton.PerformClick()
        FillByFrequencyToolStripButton.PerformClick()


    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MyWebbrowser.Navigate("http://www.liveatc.net")
    End Sub

    Private Sub StationsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StationsBindingNavigatorSaveItem.Click
        ' Validate commits the cell being edited and EndEdit commits the current row, so UpdateAll
        ' writes every pending change to the database.
        Me.Validate()
        Me.StationsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviationVoiceDataSet)

    End Sub
    ''' <summary>
    ''' Reads the aircraft position from Label11/Label12 and the second point from Label10/Label13,
    ''' then writes the result to Label9. Val turns empty or non-numeric text into 0.
    ''' </summary>
    Public Sub distance()
        Dim lat1 As Double
        Dim lat2 As Double
        Dim distance As Double
        Dim lon1 As Double
        Dim lon2 As Double
        ' User current position from Flight sim
        lat1 = Val(Label11.Text)

        lon1 = Val(Label12.Text)
        lat2 = Val(Label10.Text)
        lon2 = Val(Label13.Text)
        Dim dif As Double

        dif = lon1 - lon2
        ' Spherical law of cosines: this is the cosine of the central angle between the two
        ' points.
        distance = Math.Sin(deg2rad(lat1)) * Math.Sin(deg2rad(lat2)) + Math.Cos(deg2rad(lat1)) * Math.Cos(deg2rad(lat2)) * Math.Cos(deg2rad(dif))

        distance = Math.Acos(distance)


        distance = rad2deg(distance)

        ' A 1 degree arc becomes 60 * 1.1515 = 69.09 statute miles, and 69.09 * 0.8684 gives about
        ' 60.00 nautical miles.
        distance = distance * 60 * 1.1515
        distance = distance * 0.8684 'convert to nautical miles


        ' With no leading digit in the format, distances under 1 show as ".50", which Val still
        ' reads as 0.5.
        Label9.Text = distance.ToString("####.00")

    End Sub
    Private Function deg2rad(ByVal deg As Double) As Double
        Return (deg * Math.PI / 180.0)
    End Function

    Private Function rad2deg(ByVal rad As Double) As Double
        Return (rad / Math.PI * 180.0)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        distance()
    End Sub
    Private Sub StationsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StationsDataGridView.CellDoubleClick
        Dim rowIndex As Integer
        rowIndex = StationsDataGridView.CurrentRow.Index
        ' Column 4 of the selected row supplies the address that the browser opens.
        MyWebbrowser.Navigate(StationsDataGridView.Item(4, rowIndex).Value.ToString())
    End Sub

    Private Sub FillByFrequencyToolStripButton_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByFrequencyToolStripButton.Click
        Try
            ' Replaces the stations table with the rows matching the typed frequency. Any error is
            ' only shown in a message box.
            Me.StationsTableAdapter.FillByFrequency(Me.AviationVoiceDataSet.stations, FrequencyToolStripTextBox.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
        ' An empty filter reloads every station instead of leaving the table as the query returned
        ' it.
        If Len(FrequencyToolStripTextBox.Text) = 0 Then
            Me.StationsTableAdapter.Fill(Me.AviationVoiceDataSet.stations)
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        distance()
        ' Val gives 0 for a zero distance or an empty label, so the page opens only for a positive
        ' distance within the trackbar limit.
        If Val(Label9.Text) < TrackBar1.Value And Val(Label9.Text) > 0 Then
            MyWebbrowser.Navigate(TextBox1.Text)
        End If

    End Sub
    Private Sub Label9_textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.TextChanged
        ' If the distance is beyond the trackbar limit, the navigator moves on to the next station
        ' record.
        If Val(Label9.Text) > TrackBar1.Value Then
            BindingNavigatorMoveNextItem.PerformClick()
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        MessageBox.Show("Your evaluation period has ended" & Chr(13) & "Contact vendor.example to purchase the program")
        ' Closing the form raises FormClosed, which releases the SimConnect connection.
        Me.Close()
    End Sub
End Class
