<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Items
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
        Dim BarcodeLabel As System.Windows.Forms.Label
        Dim Item_DescriptionLabel As System.Windows.Forms.Label
        Dim CategoryLabel As System.Windows.Forms.Label
        Dim PricebuyLabel As System.Windows.Forms.Label
        Dim PricesellingLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Items))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TblitemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Jaldalio_DBDataSet = New jaldalio.jaldalio_DBDataSet
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PricesellingTextBox = New System.Windows.Forms.TextBox
        Me.PricebuyTextBox = New System.Windows.Forms.TextBox
        Me.BarcodeTextBox = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TblcatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Item_DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Tbl_itemsTableAdapter = New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_itemsTableAdapter
        Me.TableAdapterManager = New jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager
        Me.Tbl_file_addressTableAdapter = New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_file_addressTableAdapter
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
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
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Tbl_catsTableAdapter = New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_catsTableAdapter
        Me.Images = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataRepeater1 = New Microsoft.VisualBasic.PowerPacks.DataRepeater
        Me.TblitemstblfileaddressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RemarksTextBox = New System.Windows.Forms.TextBox
        Me.Tbl_file_addressBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FileaddressPictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        BarcodeLabel = New System.Windows.Forms.Label
        Item_DescriptionLabel = New System.Windows.Forms.Label
        CategoryLabel = New System.Windows.Forms.Label
        PricebuyLabel = New System.Windows.Forms.Label
        PricesellingLabel = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.TblitemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jaldalio_DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TblcatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.Images.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.DataRepeater1.ItemTemplate.SuspendLayout()
        Me.DataRepeater1.SuspendLayout()
        CType(Me.TblitemstblfileaddressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_file_addressBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileaddressPictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarcodeLabel
        '
        BarcodeLabel.AutoSize = True
        BarcodeLabel.ForeColor = System.Drawing.SystemColors.Control
        BarcodeLabel.Location = New System.Drawing.Point(7, 11)
        BarcodeLabel.Name = "BarcodeLabel"
        BarcodeLabel.Size = New System.Drawing.Size(50, 13)
        BarcodeLabel.TabIndex = 0
        BarcodeLabel.Text = "Barcode:"
        '
        'Item_DescriptionLabel
        '
        Item_DescriptionLabel.AutoSize = True
        Item_DescriptionLabel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Item_DescriptionLabel.Location = New System.Drawing.Point(7, 37)
        Item_DescriptionLabel.Name = "Item_DescriptionLabel"
        Item_DescriptionLabel.Size = New System.Drawing.Size(89, 13)
        Item_DescriptionLabel.TabIndex = 2
        Item_DescriptionLabel.Text = "Item Description:"
        '
        'CategoryLabel
        '
        CategoryLabel.AutoSize = True
        CategoryLabel.ForeColor = System.Drawing.SystemColors.Control
        CategoryLabel.Location = New System.Drawing.Point(7, 63)
        CategoryLabel.Name = "CategoryLabel"
        CategoryLabel.Size = New System.Drawing.Size(56, 13)
        CategoryLabel.TabIndex = 4
        CategoryLabel.Text = "Category:"
        '
        'PricebuyLabel
        '
        PricebuyLabel.AutoSize = True
        PricebuyLabel.ForeColor = System.Drawing.SystemColors.ButtonFace
        PricebuyLabel.Location = New System.Drawing.Point(7, 90)
        PricebuyLabel.Name = "PricebuyLabel"
        PricebuyLabel.Size = New System.Drawing.Size(55, 13)
        PricebuyLabel.TabIndex = 11
        PricebuyLabel.Text = "Price buy:"
        '
        'PricesellingLabel
        '
        PricesellingLabel.AutoSize = True
        PricesellingLabel.ForeColor = System.Drawing.SystemColors.ButtonFace
        PricesellingLabel.Location = New System.Drawing.Point(7, 111)
        PricesellingLabel.Name = "PricesellingLabel"
        PricesellingLabel.Size = New System.Drawing.Size(66, 13)
        PricesellingLabel.TabIndex = 12
        PricesellingLabel.Text = "Price selling:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Location = New System.Drawing.Point(3, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(213, 543)
        Me.Panel1.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.TblitemsBindingSource
        Me.ListBox1.DisplayMember = "Item_Description"
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 0)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(213, 543)
        Me.ListBox1.TabIndex = 1
        Me.ListBox1.ValueMember = "pk_items"
        '
        'TblitemsBindingSource
        '
        Me.TblitemsBindingSource.DataMember = "tbl_items"
        Me.TblitemsBindingSource.DataSource = Me.Jaldalio_DBDataSet
        '
        'Jaldalio_DBDataSet
        '
        Me.Jaldalio_DBDataSet.DataSetName = "jaldalio_DBDataSet"
        Me.Jaldalio_DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel2.Controls.Add(PricesellingLabel)
        Me.Panel2.Controls.Add(Me.PricesellingTextBox)
        Me.Panel2.Controls.Add(PricebuyLabel)
        Me.Panel2.Controls.Add(Me.PricebuyTextBox)
        Me.Panel2.Controls.Add(Me.BarcodeTextBox)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(BarcodeLabel)
        Me.Panel2.Controls.Add(Item_DescriptionLabel)
        Me.Panel2.Controls.Add(Me.Item_DescriptionTextBox)
        Me.Panel2.Controls.Add(CategoryLabel)
        Me.Panel2.Location = New System.Drawing.Point(232, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(360, 203)
        Me.Panel2.TabIndex = 1
        '
        'PricesellingTextBox
        '
        Me.PricesellingTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblitemsBindingSource, "priceselling", True))
        Me.PricesellingTextBox.Location = New System.Drawing.Point(102, 111)
        Me.PricesellingTextBox.Name = "PricesellingTextBox"
        Me.PricesellingTextBox.Size = New System.Drawing.Size(166, 20)
        Me.PricesellingTextBox.TabIndex = 13
        '
        'PricebuyTextBox
        '
        Me.PricebuyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblitemsBindingSource, "pricebuy", True))
        Me.PricebuyTextBox.Location = New System.Drawing.Point(102, 87)
        Me.PricebuyTextBox.Name = "PricebuyTextBox"
        Me.PricebuyTextBox.Size = New System.Drawing.Size(166, 20)
        Me.PricebuyTextBox.TabIndex = 12
        '
        'BarcodeTextBox
        '
        Me.BarcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblitemsBindingSource, "Barcode", True))
        Me.BarcodeTextBox.Location = New System.Drawing.Point(102, 8)
        Me.BarcodeTextBox.Name = "BarcodeTextBox"
        Me.BarcodeTextBox.Size = New System.Drawing.Size(166, 20)
        Me.BarcodeTextBox.TabIndex = 1
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(274, 61)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(26, 23)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "+"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblitemsBindingSource, "fk_cat", True))
        Me.ComboBox1.DataSource = Me.TblcatsBindingSource
        Me.ComboBox1.DisplayMember = "categories"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(102, 63)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox1.TabIndex = 10
        Me.ComboBox1.ValueMember = "pkcat"
        '
        'TblcatsBindingSource
        '
        Me.TblcatsBindingSource.DataMember = "tbl_cats"
        Me.TblcatsBindingSource.DataSource = Me.Jaldalio_DBDataSet
        '
        'Item_DescriptionTextBox
        '
        Me.Item_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblitemsBindingSource, "Item_Description", True))
        Me.Item_DescriptionTextBox.Location = New System.Drawing.Point(102, 34)
        Me.Item_DescriptionTextBox.Name = "Item_DescriptionTextBox"
        Me.Item_DescriptionTextBox.Size = New System.Drawing.Size(166, 20)
        Me.Item_DescriptionTextBox.TabIndex = 3
        '
        'Tbl_itemsTableAdapter
        '
        Me.Tbl_itemsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_catsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_file_addressTableAdapter = Me.Tbl_file_addressTableAdapter
        Me.TableAdapterManager.tbl_itemsTableAdapter = Me.Tbl_itemsTableAdapter
        Me.TableAdapterManager.tbl_ReciptDetailsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_ReciptsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_sec_usersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tbl_file_addressTableAdapter
        '
        Me.Tbl_file_addressTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.BindingSource = Me.TblitemsBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SaveToolStripButton})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(985, 25)
        Me.BindingNavigator1.TabIndex = 2
        Me.BindingNavigator1.Text = "BindingNavigator1"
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
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'Tbl_catsTableAdapter
        '
        Me.Tbl_catsTableAdapter.ClearBeforeFill = True
        '
        'Images
        '
        Me.Images.Controls.Add(Me.TabPage1)
        Me.Images.Controls.Add(Me.TabPage2)
        Me.Images.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Images.Location = New System.Drawing.Point(0, 0)
        Me.Images.Name = "Images"
        Me.Images.SelectedIndex = 0
        Me.Images.Size = New System.Drawing.Size(688, 348)
        Me.Images.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.DataRepeater1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(680, 322)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Images"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataRepeater1
        '
        Me.DataRepeater1.DataSource = Me.TblitemstblfileaddressBindingSource
        '
        'DataRepeater1.ItemTemplate
        '
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.RemarksTextBox)
        Me.DataRepeater1.ItemTemplate.Controls.Add(Me.FileaddressPictureBox1)
        Me.DataRepeater1.ItemTemplate.Size = New System.Drawing.Size(137, 196)
        Me.DataRepeater1.LayoutStyle = Microsoft.VisualBasic.PowerPacks.DataRepeaterLayoutStyles.Horizontal
        Me.DataRepeater1.Location = New System.Drawing.Point(16, 6)
        Me.DataRepeater1.Name = "DataRepeater1"
        Me.DataRepeater1.Size = New System.Drawing.Size(661, 204)
        Me.DataRepeater1.TabIndex = 1
        Me.DataRepeater1.Text = "DataRepeater1"
        '
        'TblitemstblfileaddressBindingSource
        '
        Me.TblitemstblfileaddressBindingSource.DataMember = "tbl_items_tbl_file_address"
        Me.TblitemstblfileaddressBindingSource.DataSource = Me.TblitemsBindingSource
        '
        'RemarksTextBox
        '
        Me.RemarksTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblitemstblfileaddressBindingSource, "remarks", True))
        Me.RemarksTextBox.Location = New System.Drawing.Point(7, 124)
        Me.RemarksTextBox.Name = "RemarksTextBox"
        Me.RemarksTextBox.Size = New System.Drawing.Size(116, 20)
        Me.RemarksTextBox.TabIndex = 10
        '
        'Tbl_file_addressBindingSource
        '
        Me.Tbl_file_addressBindingSource.DataMember = "tbl_items_tbl_file_address"
        Me.Tbl_file_addressBindingSource.DataSource = Me.TblitemsBindingSource
        '
        'FileaddressPictureBox1
        '
        Me.FileaddressPictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("ImageLocation", Me.TblitemstblfileaddressBindingSource, "fileaddress", True))
        Me.FileaddressPictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.FileaddressPictureBox1.Name = "FileaddressPictureBox1"
        Me.FileaddressPictureBox1.Size = New System.Drawing.Size(127, 99)
        Me.FileaddressPictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FileaddressPictureBox1.TabIndex = 9
        Me.FileaddressPictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 219)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Upload New Image"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(680, 322)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Files"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Images)
        Me.Panel3.Location = New System.Drawing.Point(232, 240)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(688, 348)
        Me.Panel3.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(598, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 203)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'frm_Items
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 571)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frm_Items"
        Me.Text = "Items data form"
        Me.Panel1.ResumeLayout(False)
        CType(Me.TblitemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jaldalio_DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TblcatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.Images.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.DataRepeater1.ItemTemplate.ResumeLayout(False)
        Me.DataRepeater1.ItemTemplate.PerformLayout()
        Me.DataRepeater1.ResumeLayout(False)
        CType(Me.TblitemstblfileaddressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_file_addressBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileaddressPictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Jaldalio_DBDataSet As jaldalio.jaldalio_DBDataSet
    Friend WithEvents TblitemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_itemsTableAdapter As jaldalio.jaldalio_DBDataSetTableAdapters.tbl_itemsTableAdapter
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents BarcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Item_DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TableAdapterManager As jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TblcatsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_catsTableAdapter As jaldalio.jaldalio_DBDataSetTableAdapters.tbl_catsTableAdapter
    Friend WithEvents Images As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataRepeater1 As Microsoft.VisualBasic.PowerPacks.DataRepeater
    Friend WithEvents Tbl_file_addressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_file_addressTableAdapter As jaldalio.jaldalio_DBDataSetTableAdapters.tbl_file_addressTableAdapter
    Friend WithEvents FileaddressPictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents RemarksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TblitemstblfileaddressBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PricebuyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PricesellingTextBox As System.Windows.Forms.TextBox
End Class
