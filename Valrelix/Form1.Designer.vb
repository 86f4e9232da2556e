<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007Form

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.X_OfficeDataSet = New Valrelix.X_OfficeDataSet()
        Me.Таблица1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Таблица1TableAdapter = New Valrelix.X_OfficeDataSetTableAdapters.Таблица1TableAdapter()
        Me.TableAdapterManager = New Valrelix.X_OfficeDataSetTableAdapters.TableAdapterManager()
        Me.Таблица1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Таблица1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Таблица1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddPasswordToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.LatsNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FillByLatsNameToolStripButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.X_OfficeDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Таблица1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Таблица1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Таблица1BindingNavigator.SuspendLayout()
        CType(Me.Таблица1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'X_OfficeDataSet
        '
        Me.X_OfficeDataSet.DataSetName = "X_OfficeDataSet"
        Me.X_OfficeDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Таблица1BindingSource
        '
        Me.Таблица1BindingSource.DataMember = "Таблица1"
        Me.Таблица1BindingSource.DataSource = Me.X_OfficeDataSet
        '
        'Таблица1TableAdapter
        '
        Me.Таблица1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Valrelix.X_OfficeDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Таблица1TableAdapter = Me.Таблица1TableAdapter
        '
        'Таблица1BindingNavigator
        '
        Me.Таблица1BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Таблица1BindingNavigator.BindingSource = Me.Таблица1BindingSource
        Me.Таблица1BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Таблица1BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Таблица1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Таблица1BindingNavigatorSaveItem, Me.AddPasswordToolStripButton, Me.LatsNameToolStripButton, Me.FillByLatsNameToolStripButton})
        Me.Таблица1BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Таблица1BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Таблица1BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Таблица1BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Таблица1BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Таблица1BindingNavigator.Name = "Таблица1BindingNavigator"
        Me.Таблица1BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Таблица1BindingNavigator.Size = New System.Drawing.Size(933, 25)
        Me.Таблица1BindingNavigator.TabIndex = 0
        Me.Таблица1BindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'Таблица1BindingNavigatorSaveItem
        '
        Me.Таблица1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Таблица1BindingNavigatorSaveItem.Image = CType(resources.GetObject("Таблица1BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Таблица1BindingNavigatorSaveItem.Name = "Таблица1BindingNavigatorSaveItem"
        Me.Таблица1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Таблица1BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Таблица1DataGridView
        '
        'Mono's DataGridView loses the rows of a fill, and fails on "Add new" in an empty grid, while it
        'shows a row for new records; new records come from the navigator's "Add new".
        Me.Таблица1DataGridView.AllowUserToAddRows = False
        Me.Таблица1DataGridView.AutoGenerateColumns = False
        Me.Таблица1DataGridView.BackgroundColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Таблица1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Таблица1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.Таблица1DataGridView.DataSource = Me.Таблица1BindingSource
        Me.Таблица1DataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Таблица1DataGridView.GridColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Таблица1DataGridView.Location = New System.Drawing.Point(0, 25)
        Me.Таблица1DataGridView.Name = "Таблица1DataGridView"
        Me.Таблица1DataGridView.Size = New System.Drawing.Size(933, 465)
        Me.Таблица1DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ИД"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ИД"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Фирма"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Фирма"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Фамилно име"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Фамилно име"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Собствено име"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Собствено име"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Имейл адрес"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Имейл адрес"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Длъжност"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Длъжност"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Служебен телефон"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Служебен телефон"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Мобилен телефон"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Мобилен телефон"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Номер на факс"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Номер на факс"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Адрес"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Адрес"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Бележки"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Бележки"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Прикачени файлове"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Прикачени файлове"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'AddPasswordToolStripButton
        '
        Me.AddPasswordToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.AddPasswordToolStripButton.Image = CType(resources.GetObject("AddPasswordToolStripButton.Image"), System.Drawing.Image)
        Me.AddPasswordToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddPasswordToolStripButton.Name = "AddPasswordToolStripButton"
        Me.AddPasswordToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.AddPasswordToolStripButton.Text = "Add Password"
        '
        'LatsNameToolStripButton
        '
        Me.LatsNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LatsNameToolStripButton.Name = "LatsNameToolStripButton"
        Me.LatsNameToolStripButton.Size = New System.Drawing.Size(58, 22)
        Me.LatsNameToolStripButton.Text = "LatsName"
        '
        'FillByLatsNameToolStripButton
        '
        Me.FillByLatsNameToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.FillByLatsNameToolStripButton.Name = "FillByLatsNameToolStripButton"
        Me.FillByLatsNameToolStripButton.Size = New System.Drawing.Size(91, 22)
        Me.FillByLatsNameToolStripButton.Text = "FillByLatsName"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 490)
        Me.Controls.Add(Me.Таблица1DataGridView)
        Me.Controls.Add(Me.Таблица1BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Valrelix"
        CType(Me.X_OfficeDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Таблица1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Таблица1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Таблица1BindingNavigator.ResumeLayout(False)
        Me.Таблица1BindingNavigator.PerformLayout()
        CType(Me.Таблица1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X_OfficeDataSet As Valrelix.X_OfficeDataSet
    Friend WithEvents Таблица1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Таблица1TableAdapter As Valrelix.X_OfficeDataSetTableAdapters.Таблица1TableAdapter
    Friend WithEvents TableAdapterManager As Valrelix.X_OfficeDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Таблица1BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Таблица1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Таблица1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddPasswordToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LatsNameToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FillByLatsNameToolStripButton As System.Windows.Forms.ToolStripButton

End Class
