<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog2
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
        Dim Food_nameLabel As System.Windows.Forms.Label
        Dim Numeric_UnitLabel As System.Windows.Forms.Label
        Dim UnitLabel As System.Windows.Forms.Label
        Dim CaloriesLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog2))
        Me.FaiCaDataSet = New FoodsCaloriesMeter.FaiCaDataSet()
        Me.Tab1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tab1TableAdapter = New FoodsCaloriesMeter.FaiCaDataSetTableAdapters.Tab1TableAdapter()
        Me.TableAdapterManager = New FoodsCaloriesMeter.FaiCaDataSetTableAdapters.TableAdapterManager()
        Me.Tab1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Tab1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Tab1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Food_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Numeric_UnitTextBox = New System.Windows.Forms.TextBox()
        Me.UnitTextBox = New System.Windows.Forms.TextBox()
        Me.CaloriesTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Food_nameLabel = New System.Windows.Forms.Label()
        Numeric_UnitLabel = New System.Windows.Forms.Label()
        UnitLabel = New System.Windows.Forms.Label()
        CaloriesLabel = New System.Windows.Forms.Label()
        CType(Me.FaiCaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tab1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tab1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab1BindingNavigator.SuspendLayout()
        CType(Me.Tab1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Food_nameLabel
        '
        Food_nameLabel.AutoSize = True
        Food_nameLabel.Location = New System.Drawing.Point(145, 270)
        Food_nameLabel.Name = "Food_nameLabel"
        Food_nameLabel.Size = New System.Drawing.Size(63, 13)
        Food_nameLabel.TabIndex = 3
        Food_nameLabel.Text = "Food name:"
        '
        'Numeric_UnitLabel
        '
        Numeric_UnitLabel.AutoSize = True
        Numeric_UnitLabel.Location = New System.Drawing.Point(137, 192)
        Numeric_UnitLabel.Name = "Numeric_UnitLabel"
        Numeric_UnitLabel.Size = New System.Drawing.Size(71, 13)
        Numeric_UnitLabel.TabIndex = 5
        Numeric_UnitLabel.Text = "Numeric Unit:"
        '
        'UnitLabel
        '
        UnitLabel.AutoSize = True
        UnitLabel.Location = New System.Drawing.Point(179, 218)
        UnitLabel.Name = "UnitLabel"
        UnitLabel.Size = New System.Drawing.Size(29, 13)
        UnitLabel.TabIndex = 7
        UnitLabel.Text = "Unit:"
        '
        'CaloriesLabel
        '
        CaloriesLabel.AutoSize = True
        CaloriesLabel.Location = New System.Drawing.Point(161, 244)
        CaloriesLabel.Name = "CaloriesLabel"
        CaloriesLabel.Size = New System.Drawing.Size(47, 13)
        CaloriesLabel.TabIndex = 9
        CaloriesLabel.Text = "Calories:"
        '
        'FaiCaDataSet
        '
        Me.FaiCaDataSet.DataSetName = "FaiCaDataSet"
        Me.FaiCaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tab1BindingSource
        '
        Me.Tab1BindingSource.DataMember = "Tab1"
        Me.Tab1BindingSource.DataSource = Me.FaiCaDataSet
        '
        'Tab1TableAdapter
        '
        Me.Tab1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Tab1TableAdapter = Me.Tab1TableAdapter
        Me.TableAdapterManager.UpdateOrder = FoodsCaloriesMeter.FaiCaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Tab1BindingNavigator
        '
        Me.Tab1BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Tab1BindingNavigator.BindingSource = Me.Tab1BindingSource
        Me.Tab1BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Tab1BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Tab1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Tab1BindingNavigatorSaveItem})
        Me.Tab1BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Tab1BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Tab1BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Tab1BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Tab1BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Tab1BindingNavigator.Name = "Tab1BindingNavigator"
        Me.Tab1BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Tab1BindingNavigator.Size = New System.Drawing.Size(592, 25)
        Me.Tab1BindingNavigator.TabIndex = 1
        Me.Tab1BindingNavigator.Text = "BindingNavigator1"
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
        'Tab1BindingNavigatorSaveItem
        '
        Me.Tab1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Tab1BindingNavigatorSaveItem.Image = CType(resources.GetObject("Tab1BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Tab1BindingNavigatorSaveItem.Name = "Tab1BindingNavigatorSaveItem"
        Me.Tab1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Tab1BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Tab1DataGridView
        '
        Me.Tab1DataGridView.AutoGenerateColumns = False
        Me.Tab1DataGridView.BackgroundColor = System.Drawing.Color.SeaShell
        Me.Tab1DataGridView.AllowUserToAddRows = False
        Me.Tab1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Tab1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Tab1DataGridView.DataSource = Me.Tab1BindingSource
        Me.Tab1DataGridView.Location = New System.Drawing.Point(27, 69)
        Me.Tab1DataGridView.Name = "Tab1DataGridView"
        Me.Tab1DataGridView.Size = New System.Drawing.Size(543, 276)
        Me.Tab1DataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Food name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Food name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Numeric Unit"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Numeric Unit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Unit"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Unit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Calories"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Calories"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(490, 371)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Food_nameTextBox
        '
        Me.Food_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tab1BindingSource, "Food name", True))
        Me.Food_nameTextBox.Location = New System.Drawing.Point(214, 267)
        Me.Food_nameTextBox.Name = "Food_nameTextBox"
        Me.Food_nameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Food_nameTextBox.TabIndex = 4
        '
        'Numeric_UnitTextBox
        '
        Me.Numeric_UnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tab1BindingSource, "Numeric Unit", True))
        Me.Numeric_UnitTextBox.Location = New System.Drawing.Point(214, 189)
        Me.Numeric_UnitTextBox.Name = "Numeric_UnitTextBox"
        Me.Numeric_UnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Numeric_UnitTextBox.TabIndex = 6
        '
        'UnitTextBox
        '
        Me.UnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tab1BindingSource, "Unit", True))
        Me.UnitTextBox.Location = New System.Drawing.Point(214, 215)
        Me.UnitTextBox.Name = "UnitTextBox"
        Me.UnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UnitTextBox.TabIndex = 8
        '
        'CaloriesTextBox
        '
        Me.CaloriesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Tab1BindingSource, "Calories", True))
        Me.CaloriesTextBox.Location = New System.Drawing.Point(214, 241)
        Me.CaloriesTextBox.Name = "CaloriesTextBox"
        Me.CaloriesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CaloriesTextBox.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(27, 355)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(277, 14)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "oz=ounce, gr=gram, ml=milliliter, tsp=tea spoon "
        '
        'Dialog2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(592, 434)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Tab1DataGridView)
        Me.Controls.Add(Me.Tab1BindingNavigator)
        Me.Controls.Add(CaloriesLabel)
        Me.Controls.Add(Me.CaloriesTextBox)
        Me.Controls.Add(UnitLabel)
        Me.Controls.Add(Me.UnitTextBox)
        Me.Controls.Add(Numeric_UnitLabel)
        Me.Controls.Add(Me.Numeric_UnitTextBox)
        Me.Controls.Add(Food_nameLabel)
        Me.Controls.Add(Me.Food_nameTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Favorite Calorie Chart"
        CType(Me.FaiCaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tab1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tab1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab1BindingNavigator.ResumeLayout(False)
        Me.Tab1BindingNavigator.PerformLayout()
        CType(Me.Tab1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FaiCaDataSet As FoodsCaloriesMeter.FaiCaDataSet
    Friend WithEvents Tab1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tab1TableAdapter As FoodsCaloriesMeter.FaiCaDataSetTableAdapters.Tab1TableAdapter
    Friend WithEvents TableAdapterManager As FoodsCaloriesMeter.FaiCaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Tab1BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Tab1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tab1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Food_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Numeric_UnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CaloriesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
