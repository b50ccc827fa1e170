''' <summary>
''' Exercises the station window that the main window's Button2 opens, reached afterwards as the
''' default DataForm instance. One test checks that its frequency box filters the grid as the text
''' changes and that moving or double-clicking a row sends that row's address to the main window's
''' browser. The other adds, edits and deletes rows through the binding navigator and reads the
''' database back with Query after each save.
''' </summary>
Public Class StationWindowTests
    Inherits FormTest

    Private Function OpenStationWindow(ByVal main As WindowsApplication1.Form1) As WindowsApplication1.DataForm
        main.Button2.PerformClick()
        Application.DoEvents()
        Return WindowsApplication1.My.MyProject.Forms.DataForm
    End Function

    <Fact>
    Public Sub StationWindowSearchesAndOpensTheRowsAddressInTheMainWindow()
        Dim main As WindowsApplication1.Form1 = StartMainWindow()
        Dim opened As List(Of String) = Addresses(main.MyWebbrowser)
        Dim stations As WindowsApplication1.DataForm = OpenStationWindow(main)
        Assert.True(stations.Visible)
        Assert.True(stations.StationsBindingNavigator.Visible)
        Assert.Equal(3, stations.StationsDataGridView.Rows.Count)

        stations.FrequencyToolStripTextBox1.Text = "130.000"
        ' No button is pressed here: the grid is expected to follow the text change at once.
        Assert.Equal(0, stations.StationsDataGridView.Rows.Count)
        stations.FrequencyToolStripTextBox1.Text = "121.800"
        Assert.Equal(2, stations.StationsDataGridView.Rows.Count)

        ' After filtering, the rows are FAR then NEAR, so row 1 is NEAR.
        stations.StationsDataGridView.CurrentCell = stations.StationsDataGridView(1, 1)
        Assert.Equal("http://near.test/", opened.Last())

        opened.Clear()
        stations.StationsDataGridView.CurrentCell = stations.StationsDataGridView(1, 0)
        Raise(stations.StationsDataGridView, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, 0))
        ' Two entries: one from making FAR's row current, one from the double-click; the window is
        ' then expected to be closed.
        Assert.Equal({"http://far.test/", "http://far.test/"}, opened)
        Assert.True(stations.IsDisposed)
    End Sub

    <Fact>
    Public Sub AddedEditedAndDeletedStationsAreSavedToTheDatabase()
        Dim stations As WindowsApplication1.DataForm = OpenStationWindow(StartMainWindow())
        Dim grid As DataGridView = stations.StationsDataGridView

        stations.BindingNavigatorAddNewItem.PerformClick()
        grid.CurrentCell = grid(1, 3)
        grid(1, 3).Value = "EGKK"
        grid.CurrentCell = grid(4, 3)
        grid.BeginEdit(True)
        grid.EditingControl.Text = "http://egkk.test/"
        stations.StationsBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(4, grid.Rows.Count)
        ' The saved row takes ID 4, after the three seeded stations.
        Assert.Equal("4", grid(0, 3).Value.ToString())
        Assert.Equal("EGKK", Query("SELECT Identifier FROM stations WHERE address = 'http://egkk.test/'"))

        grid(1, 3).Value = "EGKR"
        ' Position 1 in the unfiltered list is FAR; deleting it and renaming the new row leaves
        ' EGLL, NEAR, EGKR by ID.
        stations.StationsBindingSource.Position = 1
        stations.BindingNavigatorDeleteItem.PerformClick()
        stations.StationsBindingNavigatorSaveItem.PerformClick()

        Assert.Equal("EGLL,NEAR,EGKR", Query("SELECT Identifier FROM stations ORDER BY ID"))
    End Sub
End Class
