Public Class DataForm

    Private Sub StationsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StationsBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push any pending edit into the DataSet, or UpdateAll misses the row
        ' being edited. Mono's Validate does nothing, so the grid ends its cell edit itself.
        Me.StationsDataGridView.EndEdit()
        Me.Validate()
        Me.StationsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.AviationVoiceDataSet)
        ' Mono's grid shows a committed new row twice; a reset lays the rows out again from the list.
        Me.StationsBindingSource.ResetBindings(False)
    End Sub

    Private Sub DataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.StationsTableAdapter.Fill(Me.AviationVoiceDataSet.stations)
    End Sub

    Private Sub FillToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.StationsTableAdapter.Fill(Me.AviationVoiceDataSet.stations)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub StationsDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles StationsDataGridView.CellDoubleClick
        Dim rowIndex As Integer = StationsDataGridView.CurrentRow.Index
        ' Column 4 is bound to address; reordering the grid's columns changes what opens.
        Form1.MyWebbrowser.Navigate(StationsDataGridView(4, rowIndex).Value.ToString())
        Me.Close()
    End Sub

    Private Sub FrequencyToolStripTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrequencyToolStripTextBox1.TextChanged
        FillByFrequencyToolStripButton.PerformClick()
    End Sub

    ''' <summary>
    ''' This box is bound to the current row's address, so changing rows also navigates the browser.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Form1.MyWebbrowser.Navigate(TextBox1.Text)
    End Sub

    Private Sub FillByFrequencyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FillByFrequencyToolStripButton.Click
        Try
            ' ClearBeforeFill is set, so this replaces all loaded rows, dropping unsaved edits.
            Me.StationsTableAdapter.FillByFrequency(Me.AviationVoiceDataSet.stations, Me.FrequencyToolStripTextBox1.Text)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
