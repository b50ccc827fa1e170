<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataForm))
        Me.StationsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.StationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AviationVoiceDataSet = New AviationVoiceDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.StationsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.StationsDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FillByFrequencyToolStrip = New System.Windows.Forms.ToolStrip
        Me.FrequencyToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.FrequencyToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.FillByFrequencyToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StationsTableAdapter = New WindowsApplication1.AviationVoiceDataSetTableAdapters.stationsTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.AviationVoiceDataSetTableAdapters.TableAdapterManager
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        CType(Me.StationsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StationsBindingNavigator.SuspendLayout()
        CType(Me.StationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AviationVoiceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StationsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FillByFrequencyToolStrip.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StationsBindingNavigator
        '
        Me.StationsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.StationsBindingNavigator.BindingSource = Me.StationsBindingSource
        Me.StationsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StationsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.StationsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.StationsBindingNavigatorSaveItem})
        Me.StationsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StationsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StationsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StationsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StationsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StationsBindingNavigator.Name = "StationsBindingNavigator"
        Me.StationsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StationsBindingNavigator.Size = New System.Drawing.Size(671, 25)
        Me.StationsBindingNavigator.TabIndex = 0
        Me.StationsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'StationsBindingSource
        '
        Me.StationsBindingSource.DataMember = "stations"
        Me.StationsBindingSource.DataSource = Me.AviationVoiceDataSet
        '
        'AviationVoiceDataSet
        '
        Me.AviationVoiceDataSet.DataSetName = "AviationVoiceDataSet"
        Me.AviationVoiceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StationsBindingNavigatorSaveItem
        '
        Me.StationsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StationsBindingNavigatorSaveItem.Image = CType(resources.GetObject("StationsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.StationsBindingNavigatorSaveItem.Name = "StationsBindingNavigatorSaveItem"
        Me.StationsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.StationsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StationsBindingSource, "address", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TextBox1.Location = New System.Drawing.Point(0, 242)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(259, 20)
        Me.TextBox1.TabIndex = 5
        '
        'StationsDataGridView
        '
        Me.StationsDataGridView.AllowUserToAddRows = False
        Me.StationsDataGridView.AutoGenerateColumns = False
        Me.StationsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StationsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.StationsDataGridView.DataSource = Me.StationsBindingSource
        Me.StationsDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.StationsDataGridView.Name = "StationsDataGridView"
        Me.StationsDataGridView.Size = New System.Drawing.Size(666, 298)
        Me.StationsDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 35
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Identifier"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Identifier"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Type"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Frequency"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Frequency"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 65
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "address"
        Me.DataGridViewTextBoxColumn5.HeaderText = "address"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 200
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Lat"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Lat"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Lon"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Lon"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'FillByFrequencyToolStrip
        '
        Me.FillByFrequencyToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.FillByFrequencyToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrequencyToolStripLabel1, Me.FrequencyToolStripTextBox1, Me.FillByFrequencyToolStripButton})
        Me.FillByFrequencyToolStrip.Location = New System.Drawing.Point(3, 0)
        Me.FillByFrequencyToolStrip.Name = "FillByFrequencyToolStrip"
        Me.FillByFrequencyToolStrip.Size = New System.Drawing.Size(273, 25)
        Me.FillByFrequencyToolStrip.TabIndex = 7
        Me.FillByFrequencyToolStrip.Text = "FillByFrequencyToolStrip"
        '
        'FrequencyToolStripLabel1
        '
        Me.FrequencyToolStripLabel1.Name = "FrequencyToolStripLabel1"
        Me.FrequencyToolStripLabel1.Size = New System.Drawing.Size(65, 22)
        Me.FrequencyToolStripLabel1.Text = "Frequency:"
        '
        'FrequencyToolStripTextBox1
        '
        Me.FrequencyToolStripTextBox1.Name = "FrequencyToolStripTextBox1"
        Me.FrequencyToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        '
        'FillByFrequencyToolStripButton
        '
        Me.FillByFrequencyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByFrequencyToolStripButton.Name = "FillByFrequencyToolStripButton"
        Me.FillByFrequencyToolStripButton.Size = New System.Drawing.Size(94, 22)
        Me.FillByFrequencyToolStripButton.Text = "FillByFrequency"
        '
        'StationsTableAdapter
        '
        Me.StationsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.stationsTableAdapter = Me.StationsTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.AviationVoiceDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(276, 0)
        Me.ToolStripContainer1.Location = New System.Drawing.Point(377, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(276, 25)
        Me.ToolStripContainer1.TabIndex = 8
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.FillByFrequencyToolStrip)
        '
        'DataForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(671, 326)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.StationsDataGridView)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.StationsBindingNavigator)
        Me.MaximumSize = New System.Drawing.Size(760, 1000)
        Me.MinimumSize = New System.Drawing.Size(660, 300)
        Me.Name = "DataForm"
        Me.Text = "DataForm"
        CType(Me.StationsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StationsBindingNavigator.ResumeLayout(False)
        Me.StationsBindingNavigator.PerformLayout()
        CType(Me.StationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AviationVoiceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StationsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FillByFrequencyToolStrip.ResumeLayout(False)
        Me.FillByFrequencyToolStrip.PerformLayout()
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AviationVoiceDataSet As WindowsApplication1.AviationVoiceDataSet
    Friend WithEvents StationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StationsTableAdapter As WindowsApplication1.AviationVoiceDataSetTableAdapters.stationsTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.AviationVoiceDataSetTableAdapters.TableAdapterManager
    Friend WithEvents StationsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StationsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StationsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FillByFrequencyToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents FrequencyToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FrequencyToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FillByFrequencyToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
End Class
