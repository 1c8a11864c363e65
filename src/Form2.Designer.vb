<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 下列為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FoodnameLabel As System.Windows.Forms.Label
        Dim UnitLabel As System.Windows.Forms.Label
        Dim Unit_suffixLabel As System.Windows.Forms.Label
        Dim CalorieLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.FOODCABindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.FOODCABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CadatabaseDataSet1 = New FoodsCaloriesMeter.CadatabaseDataSet1()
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
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.FOODCABindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.FOODCADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FoodnameTextBox = New System.Windows.Forms.TextBox()
        Me.UnitTextBox = New System.Windows.Forms.TextBox()
        Me.Unit_suffixTextBox = New System.Windows.Forms.TextBox()
        Me.CalorieTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.FOODCATableAdapter = New FoodsCaloriesMeter.CadatabaseDataSet1TableAdapters.FOODCATableAdapter()
        Me.TableAdapterManager = New FoodsCaloriesMeter.CadatabaseDataSet1TableAdapters.TableAdapterManager()
        FoodnameLabel = New System.Windows.Forms.Label()
        UnitLabel = New System.Windows.Forms.Label()
        Unit_suffixLabel = New System.Windows.Forms.Label()
        CalorieLabel = New System.Windows.Forms.Label()
        CType(Me.FOODCABindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FOODCABindingNavigator.SuspendLayout()
        CType(Me.FOODCABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CadatabaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FOODCADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FoodnameLabel
        '
        FoodnameLabel.AutoSize = True
        FoodnameLabel.Location = New System.Drawing.Point(31, 479)
        FoodnameLabel.Name = "FoodnameLabel"
        FoodnameLabel.Size = New System.Drawing.Size(57, 13)
        FoodnameLabel.TabIndex = 6
        FoodnameLabel.Text = "foodname:"
        FoodnameLabel.Visible = False
        '
        'UnitLabel
        '
        UnitLabel.AutoSize = True
        UnitLabel.Location = New System.Drawing.Point(61, 505)
        UnitLabel.Name = "UnitLabel"
        UnitLabel.Size = New System.Drawing.Size(27, 13)
        UnitLabel.TabIndex = 8
        UnitLabel.Text = "unit:"
        UnitLabel.Visible = False
        '
        'Unit_suffixLabel
        '
        Unit_suffixLabel.AutoSize = True
        Unit_suffixLabel.Location = New System.Drawing.Point(34, 531)
        Unit_suffixLabel.Name = "Unit_suffixLabel"
        Unit_suffixLabel.Size = New System.Drawing.Size(54, 13)
        Unit_suffixLabel.TabIndex = 10
        Unit_suffixLabel.Text = "unit suffix:"
        Unit_suffixLabel.Visible = False
        '
        'CalorieLabel
        '
        CalorieLabel.AutoSize = True
        CalorieLabel.Location = New System.Drawing.Point(46, 459)
        CalorieLabel.Name = "CalorieLabel"
        CalorieLabel.Size = New System.Drawing.Size(42, 13)
        CalorieLabel.TabIndex = 12
        CalorieLabel.Text = "Calorie:"
        CalorieLabel.Visible = False
        '
        'FOODCABindingNavigator
        '
        Me.FOODCABindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FOODCABindingNavigator.BindingSource = Me.FOODCABindingSource
        Me.FOODCABindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FOODCABindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.FOODCABindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripButton1, Me.ToolStripButton2, Me.FOODCABindingNavigatorSaveItem})
        Me.FOODCABindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FOODCABindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FOODCABindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FOODCABindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FOODCABindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FOODCABindingNavigator.Name = "FOODCABindingNavigator"
        Me.FOODCABindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FOODCABindingNavigator.Size = New System.Drawing.Size(700, 25)
        Me.FOODCABindingNavigator.TabIndex = 0
        Me.FOODCABindingNavigator.Text = "BindingNavigator1"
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
        'FOODCABindingSource
        '
        Me.FOODCABindingSource.DataMember = "FOODCA"
        Me.FOODCABindingSource.DataSource = Me.CadatabaseDataSet1
        '
        'CadatabaseDataSet1
        '
        Me.CadatabaseDataSet1.DataSetName = "CadatabaseDataSet1"
        Me.CadatabaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.p3
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Add to Favorite"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.p1
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Add from Favorite"
        Me.ToolStripButton2.Visible = False
        '
        'FOODCABindingNavigatorSaveItem
        '
        Me.FOODCABindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FOODCABindingNavigatorSaveItem.Image = CType(resources.GetObject("FOODCABindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FOODCABindingNavigatorSaveItem.Name = "FOODCABindingNavigatorSaveItem"
        Me.FOODCABindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.FOODCABindingNavigatorSaveItem.Text = "Save Data"
        '
        'FOODCADataGridView
        '
        Me.FOODCADataGridView.AutoGenerateColumns = False
        Me.FOODCADataGridView.BackgroundColor = System.Drawing.Color.SeaShell
        Me.FOODCADataGridView.AllowUserToAddRows = False
        Me.FOODCADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FOODCADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.FOODCADataGridView.DataSource = Me.FOODCABindingSource
        Me.FOODCADataGridView.Location = New System.Drawing.Point(22, 138)
        Me.FOODCADataGridView.Name = "FOODCADataGridView"
        Me.FOODCADataGridView.Size = New System.Drawing.Size(643, 277)
        Me.FOODCADataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "number"
        Me.DataGridViewTextBoxColumn2.HeaderText = "number"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "foodname"
        Me.DataGridViewTextBoxColumn3.HeaderText = "foodname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "unit"
        Me.DataGridViewTextBoxColumn4.HeaderText = "unit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "unit suffix"
        Me.DataGridViewTextBoxColumn5.HeaderText = "unit suffix"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Calorie"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Calorie"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(243, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select your food material row and click OK."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(579, 70)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(596, 439)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 28)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FoodnameTextBox
        '
        Me.FoodnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FOODCABindingSource, "foodname", True))
        Me.FoodnameTextBox.Location = New System.Drawing.Point(159, 342)
        Me.FoodnameTextBox.Name = "FoodnameTextBox"
        Me.FoodnameTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FoodnameTextBox.TabIndex = 7
        '
        'UnitTextBox
        '
        Me.UnitTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FOODCABindingSource, "unit", True))
        Me.UnitTextBox.Location = New System.Drawing.Point(159, 365)
        Me.UnitTextBox.Name = "UnitTextBox"
        Me.UnitTextBox.Size = New System.Drawing.Size(100, 20)
        Me.UnitTextBox.TabIndex = 9
        '
        'Unit_suffixTextBox
        '
        Me.Unit_suffixTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FOODCABindingSource, "unit suffix", True))
        Me.Unit_suffixTextBox.Location = New System.Drawing.Point(159, 391)
        Me.Unit_suffixTextBox.Name = "Unit_suffixTextBox"
        Me.Unit_suffixTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Unit_suffixTextBox.TabIndex = 11
        '
        'CalorieTextBox
        '
        Me.CalorieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FOODCABindingSource, "Calorie", True))
        Me.CalorieTextBox.Location = New System.Drawing.Point(159, 319)
        Me.CalorieTextBox.Name = "CalorieTextBox"
        Me.CalorieTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CalorieTextBox.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 423)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(277, 14)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "oz=ounce, gr=gram, ml=milliliter, tsp=tea spoon "
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(595, 439)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 28)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'FOODCATableAdapter
        '
        Me.FOODCATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FOODCATableAdapter = Me.FOODCATableAdapter
        Me.TableAdapterManager.UpdateOrder = FoodsCaloriesMeter.CadatabaseDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(717, 489)
        Me.Controls.Add(Me.FOODCADataGridView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(CalorieLabel)
        Me.Controls.Add(Unit_suffixLabel)
        Me.Controls.Add(UnitLabel)
        Me.Controls.Add(FoodnameLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.FOODCABindingNavigator)
        Me.Controls.Add(Me.CalorieTextBox)
        Me.Controls.Add(Me.FoodnameTextBox)
        Me.Controls.Add(Me.UnitTextBox)
        Me.Controls.Add(Me.Unit_suffixTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(400, 400)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calories Chart"
        CType(Me.FOODCABindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FOODCABindingNavigator.ResumeLayout(False)
        Me.FOODCABindingNavigator.PerformLayout()
        CType(Me.FOODCABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CadatabaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FOODCADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CadatabaseDataSet1 As FoodsCaloriesMeter.CadatabaseDataSet1
    Friend WithEvents FOODCABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FOODCATableAdapter As FoodsCaloriesMeter.CadatabaseDataSet1TableAdapters.FOODCATableAdapter
    Friend WithEvents TableAdapterManager As FoodsCaloriesMeter.CadatabaseDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents FOODCABindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents FOODCABindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents FOODCADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FoodnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unit_suffixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CalorieTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
End Class
