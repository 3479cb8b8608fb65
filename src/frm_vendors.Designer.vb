<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_vendors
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
        Me.components = New System.ComponentModel.Container()
        Dim VendornameLabel As System.Windows.Forms.Label
        Dim Tel_noLabel As System.Windows.Forms.Label
        Dim Fax_noLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim Mob_no1Label As System.Windows.Forms.Label
        Dim Mob_no2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_vendors))
        Me.Jaldalio_DBDataSet = New jaldalio.jaldalio_DBDataSet()
        Me.Tbl_vendorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tbl_vendorsTableAdapter = New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_vendorsTableAdapter()
        Me.TableAdapterManager = New jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager()
        Me.Tbl_vendorsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Tbl_vendorsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Tbl_vendorsDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VendornameTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_noTextBox = New System.Windows.Forms.TextBox()
        Me.Fax_noTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.Mob_no1TextBox = New System.Windows.Forms.TextBox()
        Me.Mob_no2TextBox = New System.Windows.Forms.TextBox()
        VendornameLabel = New System.Windows.Forms.Label()
        Tel_noLabel = New System.Windows.Forms.Label()
        Fax_noLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        Mob_no1Label = New System.Windows.Forms.Label()
        Mob_no2Label = New System.Windows.Forms.Label()
        CType(Me.Jaldalio_DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_vendorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_vendorsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tbl_vendorsBindingNavigator.SuspendLayout()
        CType(Me.Tbl_vendorsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Jaldalio_DBDataSet
        Me.Jaldalio_DBDataSet.DataSetName = "jaldalio_DBDataSet"
        Me.Jaldalio_DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Tbl_vendorsBindingSource
        Me.Tbl_vendorsBindingSource.DataMember = "tbl_vendors"
        Me.Tbl_vendorsBindingSource.DataSource = Me.Jaldalio_DBDataSet
        'Tbl_vendorsTableAdapter
        Me.Tbl_vendorsTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_catsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_file_addressTableAdapter = Nothing
        Me.TableAdapterManager.tbl_itemsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_ReciptDetailsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_ReciptsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_sec_usersTableAdapter = Nothing
        Me.TableAdapterManager.tbl_vendorsTableAdapter = Me.Tbl_vendorsTableAdapter
        Me.TableAdapterManager.UpdateOrder = jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'Tbl_vendorsBindingNavigator
        Me.Tbl_vendorsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tbl_vendorsBindingNavigator.BindingSource = Me.Tbl_vendorsBindingSource
        Me.Tbl_vendorsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tbl_vendorsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tbl_vendorsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Tbl_vendorsBindingNavigatorSaveItem})
        Me.Tbl_vendorsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Tbl_vendorsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Tbl_vendorsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Tbl_vendorsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Tbl_vendorsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Tbl_vendorsBindingNavigator.Name = "Tbl_vendorsBindingNavigator"
        Me.Tbl_vendorsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tbl_vendorsBindingNavigator.Size = New System.Drawing.Size(691, 25)
        Me.Tbl_vendorsBindingNavigator.TabIndex = 0
        Me.Tbl_vendorsBindingNavigator.Text = "BindingNavigator1"
        'BindingNavigatorAddNewItem
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'BindingNavigatorDeleteItem
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'Tbl_vendorsBindingNavigatorSaveItem
        Me.Tbl_vendorsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tbl_vendorsBindingNavigatorSaveItem.Image = CType(resources.GetObject("Tbl_vendorsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Tbl_vendorsBindingNavigatorSaveItem.Name = "Tbl_vendorsBindingNavigatorSaveItem"
        Me.Tbl_vendorsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Tbl_vendorsBindingNavigatorSaveItem.Text = "Save Data"
        'Tbl_vendorsDataGridView
        Me.Tbl_vendorsDataGridView.AutoGenerateColumns = False
        Me.Tbl_vendorsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tbl_vendorsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Tbl_vendorsDataGridView.DataSource = Me.Tbl_vendorsBindingSource
        Me.Tbl_vendorsDataGridView.Location = New System.Drawing.Point(-3, 268)
        Me.Tbl_vendorsDataGridView.Name = "Tbl_vendorsDataGridView"
        Me.Tbl_vendorsDataGridView.Size = New System.Drawing.Size(682, 136)
        Me.Tbl_vendorsDataGridView.TabIndex = 1
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "pk_vendors"
        Me.DataGridViewTextBoxColumn1.HeaderText = "pk_vendors"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "vendorname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "vendorname"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Tel_no"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Tel_no"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Fax_no"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Fax_no"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "email"
        Me.DataGridViewTextBoxColumn5.HeaderText = "email"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Mob_no1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Mob_no1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Mob_no2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Mob_no2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        'VendornameLabel
        VendornameLabel.AutoSize = True
        VendornameLabel.Location = New System.Drawing.Point(16, 66)
        VendornameLabel.Name = "VendornameLabel"
        VendornameLabel.Size = New System.Drawing.Size(71, 13)
        VendornameLabel.TabIndex = 4
        VendornameLabel.Text = "vendorname:"
        'VendornameTextBox
        Me.VendornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_vendorsBindingSource, "vendorname", True))
        Me.VendornameTextBox.Location = New System.Drawing.Point(93, 63)
        Me.VendornameTextBox.Name = "VendornameTextBox"
        Me.VendornameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VendornameTextBox.TabIndex = 5
        'Tel_noLabel
        Tel_noLabel.AutoSize = True
        Tel_noLabel.Location = New System.Drawing.Point(219, 70)
        Tel_noLabel.Name = "Tel_noLabel"
        Tel_noLabel.Size = New System.Drawing.Size(40, 13)
        Tel_noLabel.TabIndex = 6
        Tel_noLabel.Text = "Tel no:"
        'Tel_noTextBox
        Me.Tel_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_vendorsBindingSource, "Tel_no", True))
        Me.Tel_noTextBox.Location = New System.Drawing.Point(296, 67)
        Me.Tel_noTextBox.Name = "Tel_noTextBox"
        Me.Tel_noTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Tel_noTextBox.TabIndex = 7
        'Fax_noLabel
        Fax_noLabel.AutoSize = True
        Fax_noLabel.Location = New System.Drawing.Point(16, 97)
        Fax_noLabel.Name = "Fax_noLabel"
        Fax_noLabel.Size = New System.Drawing.Size(44, 13)
        Fax_noLabel.TabIndex = 8
        Fax_noLabel.Text = "Fax no:"
        'Fax_noTextBox
        Me.Fax_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_vendorsBindingSource, "Fax_no", True))
        Me.Fax_noTextBox.Location = New System.Drawing.Point(93, 94)
        Me.Fax_noTextBox.Name = "Fax_noTextBox"
        Me.Fax_noTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Fax_noTextBox.TabIndex = 9
        'EmailLabel
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(219, 100)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 10
        EmailLabel.Text = "email:"
        'EmailTextBox
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_vendorsBindingSource, "email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(296, 97)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EmailTextBox.TabIndex = 11
        'Mob_no1Label
        Mob_no1Label.AutoSize = True
        Mob_no1Label.Location = New System.Drawing.Point(219, 136)
        Mob_no1Label.Name = "Mob_no1Label"
        Mob_no1Label.Size = New System.Drawing.Size(52, 13)
        Mob_no1Label.TabIndex = 12
        Mob_no1Label.Text = "Mob no1:"
        'Mob_no1TextBox
        Me.Mob_no1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_vendorsBindingSource, "Mob_no1", True))
        Me.Mob_no1TextBox.Location = New System.Drawing.Point(296, 133)
        Me.Mob_no1TextBox.Name = "Mob_no1TextBox"
        Me.Mob_no1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mob_no1TextBox.TabIndex = 13
        'Mob_no2Label
        Mob_no2Label.AutoSize = True
        Mob_no2Label.Location = New System.Drawing.Point(13, 133)
        Mob_no2Label.Name = "Mob_no2Label"
        Mob_no2Label.Size = New System.Drawing.Size(52, 13)
        Mob_no2Label.TabIndex = 14
        Mob_no2Label.Text = "Mob no2:"
        'Mob_no2TextBox
        Me.Mob_no2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_vendorsBindingSource, "Mob_no2", True))
        Me.Mob_no2TextBox.Location = New System.Drawing.Point(90, 130)
        Me.Mob_no2TextBox.Name = "Mob_no2TextBox"
        Me.Mob_no2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mob_no2TextBox.TabIndex = 15
        'frm_vendors
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 426)
        Me.Controls.Add(VendornameLabel)
        Me.Controls.Add(Me.VendornameTextBox)
        Me.Controls.Add(Tel_noLabel)
        Me.Controls.Add(Me.Tel_noTextBox)
        Me.Controls.Add(Fax_noLabel)
        Me.Controls.Add(Me.Fax_noTextBox)
        Me.Controls.Add(EmailLabel)
        Me.Controls.Add(Me.EmailTextBox)
        Me.Controls.Add(Mob_no1Label)
        Me.Controls.Add(Me.Mob_no1TextBox)
        Me.Controls.Add(Mob_no2Label)
        Me.Controls.Add(Me.Mob_no2TextBox)
        Me.Controls.Add(Me.Tbl_vendorsDataGridView)
        Me.Controls.Add(Me.Tbl_vendorsBindingNavigator)
        Me.Name = "frm_vendors"
        Me.Text = "Vendors"
        CType(Me.Jaldalio_DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_vendorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_vendorsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tbl_vendorsBindingNavigator.ResumeLayout(False)
        Me.Tbl_vendorsBindingNavigator.PerformLayout()
        CType(Me.Tbl_vendorsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Jaldalio_DBDataSet As jaldalio.jaldalio_DBDataSet
    Friend WithEvents Tbl_vendorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_vendorsTableAdapter As jaldalio.jaldalio_DBDataSetTableAdapters.tbl_vendorsTableAdapter
    Friend WithEvents TableAdapterManager As jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tbl_vendorsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Tbl_vendorsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tbl_vendorsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VendornameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mob_no1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mob_no2TextBox As System.Windows.Forms.TextBox

End Class
