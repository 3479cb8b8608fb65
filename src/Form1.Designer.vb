<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim PkcatLabel As System.Windows.Forms.Label
        Dim CategoriesLabel As System.Windows.Forms.Label
        Me.Jaldalio_DBDataSet = New jaldalio.jaldalio_DBDataSet()
        Me.Tbl_catsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tbl_catsTableAdapter = New jaldalio.jaldalio_DBDataSetTableAdapters.tbl_catsTableAdapter()
        Me.TableAdapterManager = New jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager()
        Me.Tbl_catsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.Tbl_catsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PkcatTextBox = New System.Windows.Forms.TextBox()
        Me.CategoriesTextBox = New System.Windows.Forms.TextBox()
        PkcatLabel = New System.Windows.Forms.Label()
        CategoriesLabel = New System.Windows.Forms.Label()
        CType(Me.Jaldalio_DBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_catsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_catsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tbl_catsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Jaldalio_DBDataSet
        '
        Me.Jaldalio_DBDataSet.DataSetName = "jaldalio_DBDataSet"
        Me.Jaldalio_DBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_catsBindingSource
        '
        Me.Tbl_catsBindingSource.DataMember = "tbl_cats"
        Me.Tbl_catsBindingSource.DataSource = Me.Jaldalio_DBDataSet
        '
        'Tbl_catsTableAdapter
        '
        Me.Tbl_catsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.tbl_catsTableAdapter = Me.Tbl_catsTableAdapter
        Me.TableAdapterManager.tbl_file_addressTableAdapter = Nothing
        Me.TableAdapterManager.tbl_itemsTableAdapter = Nothing
        Me.TableAdapterManager.tbl_sec_usersTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tbl_catsBindingNavigator
        '
        Me.Tbl_catsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tbl_catsBindingNavigator.BindingSource = Me.Tbl_catsBindingSource
        Me.Tbl_catsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tbl_catsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tbl_catsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Tbl_catsBindingNavigatorSaveItem})
        Me.Tbl_catsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Tbl_catsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Tbl_catsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Tbl_catsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Tbl_catsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Tbl_catsBindingNavigator.Name = "Tbl_catsBindingNavigator"
        Me.Tbl_catsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tbl_catsBindingNavigator.Size = New System.Drawing.Size(834, 25)
        Me.Tbl_catsBindingNavigator.TabIndex = 0
        Me.Tbl_catsBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'Tbl_catsBindingNavigatorSaveItem
        '
        Me.Tbl_catsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tbl_catsBindingNavigatorSaveItem.Image = CType(resources.GetObject("Tbl_catsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Tbl_catsBindingNavigatorSaveItem.Name = "Tbl_catsBindingNavigatorSaveItem"
        Me.Tbl_catsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.Tbl_catsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PkcatLabel
        '
        PkcatLabel.AutoSize = True
        PkcatLabel.Location = New System.Drawing.Point(416, 121)
        PkcatLabel.Name = "PkcatLabel"
        PkcatLabel.Size = New System.Drawing.Size(37, 13)
        PkcatLabel.TabIndex = 1
        PkcatLabel.Text = "pkcat:"
        '
        'PkcatTextBox
        '
        Me.PkcatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_catsBindingSource, "pkcat", True))
        Me.PkcatTextBox.Location = New System.Drawing.Point(483, 118)
        Me.PkcatTextBox.Name = "PkcatTextBox"
        Me.PkcatTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PkcatTextBox.TabIndex = 2
        '
        'CategoriesLabel
        '
        CategoriesLabel.AutoSize = True
        CategoriesLabel.Location = New System.Drawing.Point(416, 147)
        CategoriesLabel.Name = "CategoriesLabel"
        CategoriesLabel.Size = New System.Drawing.Size(61, 13)
        CategoriesLabel.TabIndex = 3
        CategoriesLabel.Text = "categories:"
        '
        'CategoriesTextBox
        '
        Me.CategoriesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tbl_catsBindingSource, "categories", True))
        Me.CategoriesTextBox.Location = New System.Drawing.Point(483, 144)
        Me.CategoriesTextBox.Name = "CategoriesTextBox"
        Me.CategoriesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CategoriesTextBox.TabIndex = 4
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 451)
        Me.Controls.Add(PkcatLabel)
        Me.Controls.Add(Me.PkcatTextBox)
        Me.Controls.Add(CategoriesLabel)
        Me.Controls.Add(Me.CategoriesTextBox)
        Me.Controls.Add(Me.Tbl_catsBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.Jaldalio_DBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_catsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_catsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tbl_catsBindingNavigator.ResumeLayout(False)
        Me.Tbl_catsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Jaldalio_DBDataSet As jaldalio.jaldalio_DBDataSet
    Friend WithEvents Tbl_catsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tbl_catsTableAdapter As jaldalio.jaldalio_DBDataSetTableAdapters.tbl_catsTableAdapter
    Friend WithEvents TableAdapterManager As jaldalio.jaldalio_DBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tbl_catsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Tbl_catsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PkcatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoriesTextBox As System.Windows.Forms.TextBox

End Class
