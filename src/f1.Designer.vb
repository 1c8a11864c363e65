<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f1))
        Me.l5 = New System.Windows.Forms.Label
        Me.L6 = New System.Windows.Forms.Label
        Me.l4 = New System.Windows.Forms.Label
        Me.l2 = New System.Windows.Forms.Label
        Me.L1 = New System.Windows.Forms.Label
        Me.l3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.b1 = New System.Windows.Forms.Button
        Me.la4 = New System.Windows.Forms.Label
        Me.la2 = New System.Windows.Forms.Label
        Me.la3 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.FoodsDataGridView = New System.Windows.Forms.DataGridView
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.t1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.UnitTextBox = New System.Windows.Forms.TextBox
        Me.MssystemDataGridView = New System.Windows.Forms.DataGridView
        Me.Num1DataGridView = New System.Windows.Forms.DataGridView
        Me.Label49 = New System.Windows.Forms.Label
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.p5 = New System.Windows.Forms.PictureBox
        Me.p7 = New System.Windows.Forms.PictureBox
        Me.p9 = New System.Windows.Forms.PictureBox
        Me.P11 = New System.Windows.Forms.PictureBox
        Me.p3 = New System.Windows.Forms.PictureBox
        Me.p1 = New System.Windows.Forms.PictureBox
        Me.p2 = New System.Windows.Forms.PictureBox
        Me.p4 = New System.Windows.Forms.PictureBox
        Me.p6 = New System.Windows.Forms.PictureBox
        Me.p8 = New System.Windows.Forms.PictureBox
        Me.p10 = New System.Windows.Forms.PictureBox
        Me.P12 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Num1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IsorNoDataSet = New FoodsCaloriesMeter.IsorNoDataSet
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FoodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FoodsDataSet1 = New FoodsCaloriesMeter.FoodsDataSet1
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MssystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MysystemDataSet = New FoodsCaloriesMeter.mysystemDataSet
        Me.FoodsTableAdapter = New FoodsCaloriesMeter.FoodsDataSet1TableAdapters.FoodsTableAdapter
        Me.TableAdapterManager = New FoodsCaloriesMeter.FoodsDataSet1TableAdapters.TableAdapterManager
        Me.TableAdapterManager1 = New FoodsCaloriesMeter.mysystemDataSetTableAdapters.TableAdapterManager
        Me.MssystemTableAdapter = New FoodsCaloriesMeter.mysystemDataSetTableAdapters.mssystemTableAdapter
        Me.Num1TableAdapter = New FoodsCaloriesMeter.IsorNoDataSetTableAdapters.num1TableAdapter
        Me.TableAdapterManager2 = New FoodsCaloriesMeter.IsorNoDataSetTableAdapters.TableAdapterManager
        CType(Me.FoodsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MssystemDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Num1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IsorNoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FoodsDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MssystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MysystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'l5
        '
        Me.l5.AutoSize = True
        Me.l5.BackColor = System.Drawing.Color.White
        Me.l5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l5.ForeColor = System.Drawing.SystemColors.MenuText
        Me.l5.Location = New System.Drawing.Point(524, 538)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(97, 14)
        Me.l5.TabIndex = 15
        Me.l5.Text = "Share your ideas"
        '
        'L6
        '
        Me.L6.AutoSize = True
        Me.L6.BackColor = System.Drawing.Color.White
        Me.L6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.L6.ForeColor = System.Drawing.Color.Black
        Me.L6.Location = New System.Drawing.Point(64, 217)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(66, 18)
        Me.L6.TabIndex = 16
        Me.L6.Text = "About us" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'l4
        '
        Me.l4.AutoSize = True
        Me.l4.BackColor = System.Drawing.Color.White
        Me.l4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l4.ForeColor = System.Drawing.SystemColors.MenuText
        Me.l4.Location = New System.Drawing.Point(676, 539)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(112, 14)
        Me.l4.TabIndex = 17
        Me.l4.Text = "Follow us in twitter"
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.BackColor = System.Drawing.Color.White
        Me.l2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l2.ForeColor = System.Drawing.SystemColors.MenuText
        Me.l2.Location = New System.Drawing.Point(60, 134)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(97, 18)
        Me.l2.TabIndex = 18
        Me.l2.Text = "Calories Chart"
        '
        'L1
        '
        Me.L1.AutoSize = True
        Me.L1.BackColor = System.Drawing.Color.White
        Me.L1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.SystemColors.MenuText
        Me.L1.Location = New System.Drawing.Point(60, 94)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(93, 18)
        Me.L1.TabIndex = 22
        Me.L1.Text = "Calorie Meter"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.BackColor = System.Drawing.Color.White
        Me.l3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.l3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l3.ForeColor = System.Drawing.SystemColors.MenuText
        Me.l3.Location = New System.Drawing.Point(64, 177)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(36, 18)
        Me.l3.TabIndex = 23
        Me.l3.Text = "Help"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label2.Location = New System.Drawing.Point(4, 541)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 16)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Make FCM better"
        '
        'b1
        '
        Me.b1.Enabled = False
        Me.b1.Location = New System.Drawing.Point(195, 134)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(68, 22)
        Me.b1.TabIndex = 42
        Me.b1.Text = "Select"
        Me.b1.UseVisualStyleBackColor = True
        Me.b1.Visible = False
        '
        'la4
        '
        Me.la4.AutoSize = True
        Me.la4.BackColor = System.Drawing.Color.White
        Me.la4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.la4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.la4.ForeColor = System.Drawing.SystemColors.MenuText
        Me.la4.Location = New System.Drawing.Point(202, 201)
        Me.la4.Name = "la4"
        Me.la4.Size = New System.Drawing.Size(60, 13)
        Me.la4.TabIndex = 48
        Me.la4.Text = "How much:"
        Me.la4.Visible = False
        '
        'la2
        '
        Me.la2.AutoSize = True
        Me.la2.BackColor = System.Drawing.Color.White
        Me.la2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.la2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.la2.ForeColor = System.Drawing.SystemColors.MenuText
        Me.la2.Location = New System.Drawing.Point(200, 180)
        Me.la2.Name = "la2"
        Me.la2.Size = New System.Drawing.Size(30, 13)
        Me.la2.TabIndex = 50
        Me.la2.Text = "Unit:"
        Me.la2.Visible = False
        '
        'la3
        '
        Me.la3.AutoSize = True
        Me.la3.BackColor = System.Drawing.Color.White
        Me.la3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.la3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.la3.ForeColor = System.Drawing.SystemColors.MenuText
        Me.la3.Location = New System.Drawing.Point(228, 179)
        Me.la3.Name = "la3"
        Me.la3.Size = New System.Drawing.Size(32, 13)
        Me.la3.TabIndex = 51
        Me.la3.Text = "None"
        Me.la3.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(254, 354)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(97, 27)
        Me.Button1.TabIndex = 102
        Me.Button1.Text = "Select Profile"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label3.Location = New System.Drawing.Point(201, 344)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 14)
        Me.Label3.TabIndex = 104
        Me.Label3.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(554, 321)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(37, 20)
        Me.TextBox1.TabIndex = 105
        Me.TextBox1.Text = "1"
        Me.TextBox1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label6.Location = New System.Drawing.Point(601, 323)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 14)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "hours"
        Me.Label6.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label8.Location = New System.Drawing.Point(251, 322)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 14)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "I want to do works like"
        Me.Label8.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.ComboBox1.Location = New System.Drawing.Point(395, 320)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(113, 21)
        Me.ComboBox1.TabIndex = 110
        Me.ComboBox1.Text = "1"
        Me.ComboBox1.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label7.Location = New System.Drawing.Point(520, 323)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 14)
        Me.Label7.TabIndex = 111
        Me.Label7.Text = "for"
        Me.Label7.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label37.Location = New System.Drawing.Point(194, 322)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(52, 14)
        Me.Label37.TabIndex = 112
        Me.Label37.Text = "Step 2:"
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label38.Location = New System.Drawing.Point(192, 67)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(52, 14)
        Me.Label38.TabIndex = 113
        Me.Label38.Text = "Step 1:"
        Me.Label38.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label39.Location = New System.Drawing.Point(195, 360)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(52, 14)
        Me.Label39.TabIndex = 114
        Me.Label39.Text = "Step 3:"
        Me.Label39.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(254, 389)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(97, 27)
        Me.Button9.TabIndex = 116
        Me.Button9.Text = "Calculate Calorie"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label4.Location = New System.Drawing.Point(1, 511)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(250, 29)
        Me.Label4.TabIndex = 121
        Me.Label4.Text = "Foods Calorie Meter"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label5.Location = New System.Drawing.Point(196, 395)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 14)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Result:"
        Me.Label5.Visible = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Green
        Me.Label40.Location = New System.Drawing.Point(403, 359)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 13)
        Me.Label40.TabIndex = 123
        Me.Label40.Text = "None"
        Me.Label40.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Green
        Me.Label41.Location = New System.Drawing.Point(562, 359)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(14, 13)
        Me.Label41.TabIndex = 124
        Me.Label41.Text = "1"
        Me.Label41.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Green
        Me.Label42.Location = New System.Drawing.Point(686, 359)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(14, 13)
        Me.Label42.TabIndex = 125
        Me.Label42.Text = "1"
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(364, 359)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(38, 13)
        Me.Label43.TabIndex = 126
        Me.Label43.Text = "Name:"
        Me.Label43.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(521, 359)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(42, 13)
        Me.Label44.TabIndex = 127
        Me.Label44.Text = "Height:"
        Me.Label44.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(643, 359)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(45, 13)
        Me.Label45.TabIndex = 128
        Me.Label45.Text = "Weight:"
        Me.Label45.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(196, 91)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(107, 13)
        Me.Label46.TabIndex = 129
        Me.Label46.Text = "Number of materials:"
        Me.Label46.Visible = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(304, 88)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(27, 20)
        Me.TextBox9.TabIndex = 130
        Me.TextBox9.Text = "1"
        Me.TextBox9.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(340, 90)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(51, 20)
        Me.Button10.TabIndex = 131
        Me.Button10.Text = "GO"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(252, 92)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(275, 13)
        Me.Label47.TabIndex = 132
        Me.Label47.Text = "Please read the help before using this software."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(254, 135)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(356, 13)
        Me.Label48.TabIndex = 134
        Me.Label48.Text = "This software is close source and protected by copyright laws."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(254, 159)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(273, 13)
        Me.Label50.TabIndex = 135
        Me.Label50.Text = "If you have questions please see our websites. "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(94, 315)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(13, 13)
        Me.Label51.TabIndex = 136
        Me.Label51.Text = "1"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(94, 328)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(13, 13)
        Me.Label52.TabIndex = 137
        Me.Label52.Text = "0"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(94, 344)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(13, 13)
        Me.Label53.TabIndex = 138
        Me.Label53.Text = "0"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(94, 360)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(13, 13)
        Me.Label54.TabIndex = 139
        Me.Label54.Text = "0"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(94, 373)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 140
        Me.Label55.Text = "0"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(94, 390)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(13, 13)
        Me.Label56.TabIndex = 141
        Me.Label56.Text = "0"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(94, 403)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(13, 13)
        Me.Label57.TabIndex = 142
        Me.Label57.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(94, 420)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(13, 13)
        Me.Label58.TabIndex = 143
        Me.Label58.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.White
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label60.Location = New System.Drawing.Point(408, 167)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(0, 13)
        Me.Label60.TabIndex = 146
        Me.Label60.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label61.Location = New System.Drawing.Point(556, 167)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(0, 13)
        Me.Label61.TabIndex = 147
        Me.Label61.Visible = False
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label62.Location = New System.Drawing.Point(706, 167)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(0, 13)
        Me.Label62.TabIndex = 148
        Me.Label62.Visible = False
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label63.Location = New System.Drawing.Point(262, 268)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(0, 13)
        Me.Label63.TabIndex = 149
        Me.Label63.Visible = False
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label64.Location = New System.Drawing.Point(410, 268)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(0, 13)
        Me.Label64.TabIndex = 150
        Me.Label64.Visible = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label65.Location = New System.Drawing.Point(557, 268)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(0, 13)
        Me.Label65.TabIndex = 151
        Me.Label65.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label66.Location = New System.Drawing.Point(709, 268)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(0, 13)
        Me.Label66.TabIndex = 152
        Me.Label66.Visible = False
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(367, 388)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(329, 26)
        Me.Label67.TabIndex = 154
        Me.Label67.Text = "Your food has enough energy to your work. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can r" & _
            "educe the amount of some materials to save your fitness:"
        Me.Label67.Visible = False
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(368, 424)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(69, 13)
        Me.Label68.TabIndex = 155
        Me.Label68.Text = "Some offers:"
        Me.Label68.Visible = False
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(367, 445)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(75, 13)
        Me.Label69.TabIndex = 156
        Me.Label69.Text = "1.You can use"
        Me.Label69.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(462, 442)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(43, 20)
        Me.TextBox10.TabIndex = 157
        Me.TextBox10.Text = "0"
        Me.TextBox10.Visible = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(512, 445)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(98, 13)
        Me.Label70.TabIndex = 158
        Me.Label70.Text = "% of each material"
        Me.Label70.Visible = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(367, 469)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(93, 13)
        Me.Label71.TabIndex = 159
        Me.Label71.Text = "2." & Global.Microsoft.VisualBasic.ChrW(9) & "You can use      "
        Me.Label71.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(462, 469)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(44, 20)
        Me.TextBox11.TabIndex = 160
        Me.TextBox11.Text = "0"
        Me.TextBox11.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(512, 472)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(76, 13)
        Me.Label72.TabIndex = 161
        Me.Label72.Text = "% of this food"
        Me.Label72.Visible = False
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(368, 390)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(388, 26)
        Me.Label73.TabIndex = 162
        Me.Label73.Text = "Your food hasn’t enough energy to your work." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can i" & _
            "ncrease the amount of some materials to preventing further problems:"
        Me.Label73.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(368, 445)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(75, 13)
        Me.Label74.TabIndex = 163
        Me.Label74.Text = "1.You can use"
        Me.Label74.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(199, 419)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(123, 17)
        Me.CheckBox1.TabIndex = 165
        Me.CheckBox1.Text = "Calculate My BMI"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.SeaShell
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(7, 475)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(160, 13)
        Me.Label76.TabIndex = 169
        Me.Label76.Text = "Your BMI( Body Mass Index) is :"
        Me.Label76.Visible = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.SeaShell
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(172, 476)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(13, 13)
        Me.Label77.TabIndex = 171
        Me.Label77.Text = "0"
        Me.Label77.Visible = False
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.SeaShell
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(5, 502)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(331, 26)
        Me.Label75.TabIndex = 172
        Me.Label75.Text = "Natural BMI is between 18.5 and 25, and your BMI is more than 25." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You nee" & _
            "d decrease your weight by decreasing your food calories."
        Me.Label75.Visible = False
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.SeaShell
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(3, 501)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(338, 26)
        Me.Label78.TabIndex = 173
        Me.Label78.Text = "Natural BMI is between 18.5 and 25, and your BMI is less than 18.5. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Yo" & _
            "u need increase your weight by increasing your food calories."
        Me.Label78.Visible = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.SeaShell
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(8, 501)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(210, 26)
        Me.Label79.TabIndex = 174
        Me.Label79.Text = "Natural BMI is between 18.5 and 25." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Your BMI is natural. Continue y" & _
            "our regime "
        Me.Label79.Visible = False
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(200, 156)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(128, 20)
        Me.TextBox12.TabIndex = 177
        Me.TextBox12.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(254, 183)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(206, 13)
        Me.Label12.TabIndex = 185
        Me.Label12.Text = "Foods Calorie Meter official website"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(254, 206)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(226, 13)
        Me.Label16.TabIndex = 186
        Me.Label16.Text = "www.facebook.com/examplepage"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(252, 230)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(106, 13)
        Me.Label20.TabIndex = 187
        Me.Label20.Text = "@ExamplePage"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label28.Location = New System.Drawing.Point(309, 201)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 13)
        Me.Label28.TabIndex = 190
        Me.Label28.Text = "%"
        Me.Label28.Visible = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(512, 445)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(98, 13)
        Me.Label87.TabIndex = 199
        Me.Label87.Text = "% of each material"
        Me.Label87.Visible = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(374, 492)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(385, 13)
        Me.Label89.TabIndex = 202
        Me.Label89.Text = """If all of your materials amounts = this number you can use 100% of this food"""
        Me.Label89.Visible = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.SeaShell
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Red
        Me.Label91.Location = New System.Drawing.Point(355, 268)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(119, 13)
        Me.Label91.TabIndex = 204
        Me.Label91.Text = "Please Fill all Fields"
        Me.Label91.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.MediumBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.PeachPuff
        Me.Label1.Location = New System.Drawing.Point(37, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(739, 234)
        Me.Label1.TabIndex = 189
        Me.Label1.Text = "Foods calorie meter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "designed by Zentora co" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "V" & _
            "ersion 2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Protected by Copyright laws. "
        Me.Label1.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label9.Location = New System.Drawing.Point(196, 113)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 211
        Me.Label9.Text = "Material Number:"
        Me.Label9.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.MenuText
        Me.Label10.Location = New System.Drawing.Point(285, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 212
        Me.Label10.Text = "0"
        Me.Label10.Visible = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(338, 156)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 26)
        Me.Button2.TabIndex = 213
        Me.Button2.Text = "Insert Ma to List"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'FoodsDataGridView
        '
        Me.FoodsDataGridView.AutoGenerateColumns = False
        Me.FoodsDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FoodsDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FoodsDataGridView.AllowUserToAddRows = False
        Me.FoodsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FoodsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.FoodsDataGridView.DataSource = Me.FoodsBindingSource
        Me.FoodsDataGridView.Location = New System.Drawing.Point(200, 220)
        Me.FoodsDataGridView.Name = "FoodsDataGridView"
        Me.FoodsDataGridView.Size = New System.Drawing.Size(541, 100)
        Me.FoodsDataGridView.TabIndex = 214
        Me.FoodsDataGridView.Visible = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(337, 188)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(123, 26)
        Me.Button3.TabIndex = 215
        Me.Button3.Text = "Delete Ma From List"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(639, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(117, 13)
        Me.Label11.TabIndex = 200
        Me.Label11.Text = "Total Food Calories:"
        Me.Label11.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(759, 67)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(38, 20)
        Me.TextBox2.TabIndex = 201
        Me.TextBox2.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(653, 320)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 21)
        Me.Button4.TabIndex = 218
        Me.Button4.Text = "Custom"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        't1
        '
        Me.t1.Location = New System.Drawing.Point(269, 199)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(35, 20)
        Me.t1.TabIndex = 219
        Me.t1.Text = "100"
        Me.t1.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.SeaShell
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(358, 262)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 26)
        Me.Label13.TabIndex = 220
        Me.Label13.Text = "Please Use Integers" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In How much text box"
        Me.Label13.Visible = False
        '
        'UnitTextBox
        '
        Me.UnitTextBox.Location = New System.Drawing.Point(268, 177)
        Me.UnitTextBox.Name = "UnitTextBox"
        Me.UnitTextBox.Size = New System.Drawing.Size(59, 20)
        Me.UnitTextBox.TabIndex = 221
        Me.UnitTextBox.Visible = False
        '
        'MssystemDataGridView
        '
        Me.MssystemDataGridView.AutoGenerateColumns = False
        Me.MssystemDataGridView.AllowUserToAddRows = False
        Me.MssystemDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MssystemDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.MssystemDataGridView.DataSource = Me.MssystemBindingSource
        Me.MssystemDataGridView.Location = New System.Drawing.Point(358, 10)
        Me.MssystemDataGridView.Name = "MssystemDataGridView"
        Me.MssystemDataGridView.Size = New System.Drawing.Size(342, 74)
        Me.MssystemDataGridView.TabIndex = 221
        Me.MssystemDataGridView.Visible = False
        '
        'Num1DataGridView
        '
        Me.Num1DataGridView.AutoGenerateColumns = False
        Me.Num1DataGridView.AllowUserToAddRows = False
        Me.Num1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Num1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.Num1DataGridView.DataSource = Me.Num1BindingSource
        Me.Num1DataGridView.Location = New System.Drawing.Point(22, 302)
        Me.Num1DataGridView.Name = "Num1DataGridView"
        Me.Num1DataGridView.Size = New System.Drawing.Size(152, 56)
        Me.Num1DataGridView.TabIndex = 223
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(251, 114)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(492, 13)
        Me.Label49.TabIndex = 224
        Me.Label49.Text = "This software is a free software designed by Zentora™ ""bright leaf"" " & _
            "co."
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.ImageLocation = "http://adsite.example/ads1.PNG"
        Me.PictureBox13.Location = New System.Drawing.Point(-1, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(812, 64)
        Me.PictureBox13.TabIndex = 222
        Me.PictureBox13.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox7.Location = New System.Drawing.Point(10, 262)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(173, 187)
        Me.PictureBox7.TabIndex = 176
        Me.PictureBox7.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox12.BackgroundImage = My.Resources.Resources.Close
        Me.PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Location = New System.Drawing.Point(485, 240)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(17, 19)
        Me.PictureBox12.TabIndex = 209
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox11.BackgroundImage = My.Resources.Resources.Close
        Me.PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Location = New System.Drawing.Point(329, 464)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(17, 19)
        Me.PictureBox11.TabIndex = 208
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.SeaShell
        Me.PictureBox10.BackgroundImage = My.Resources.Resources.warning
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Location = New System.Drawing.Point(314, 258)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(38, 31)
        Me.PictureBox10.TabIndex = 207
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.SeaShell
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(299, 237)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(206, 77)
        Me.PictureBox9.TabIndex = 205
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.Color.Transparent
        Me.p5.BackgroundImage = My.Resources.Resources.Help
        Me.p5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p5.Location = New System.Drawing.Point(22, 170)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(32, 30)
        Me.p5.TabIndex = 24
        Me.p5.TabStop = False
        '
        'p7
        '
        Me.p7.BackgroundImage = My.Resources.Resources.Twitter
        Me.p7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p7.Location = New System.Drawing.Point(653, 538)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(20, 19)
        Me.p7.TabIndex = 11
        Me.p7.TabStop = False
        '
        'p9
        '
        Me.p9.BackgroundImage = My.Resources.Resources.facebook
        Me.p9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p9.Location = New System.Drawing.Point(495, 538)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(23, 21)
        Me.p9.TabIndex = 10
        Me.p9.TabStop = False
        '
        'P11
        '
        Me.P11.BackgroundImage = My.Resources.Resources.about_us
        Me.P11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P11.Location = New System.Drawing.Point(22, 216)
        Me.P11.Name = "P11"
        Me.P11.Size = New System.Drawing.Size(32, 25)
        Me.P11.TabIndex = 9
        Me.P11.TabStop = False
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.Color.Bisque
        Me.p3.BackgroundImage = My.Resources.Resources.table_icon
        Me.p3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p3.Location = New System.Drawing.Point(22, 132)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(32, 25)
        Me.p3.TabIndex = 1
        Me.p3.TabStop = False
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.Color.Transparent
        Me.p1.BackgroundImage = My.Resources.Resources.Apple
        Me.p1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p1.Location = New System.Drawing.Point(22, 94)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(32, 25)
        Me.p1.TabIndex = 0
        Me.p1.TabStop = False
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.Color.Transparent
        Me.p2.BackgroundImage = My.Resources.Resources.Apple
        Me.p2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p2.Location = New System.Drawing.Point(12, 80)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(42, 39)
        Me.p2.TabIndex = 25
        Me.p2.TabStop = False
        Me.p2.Visible = False
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.Color.Bisque
        Me.p4.BackgroundImage = My.Resources.Resources.table_icon
        Me.p4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p4.Location = New System.Drawing.Point(12, 123)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(42, 35)
        Me.p4.TabIndex = 26
        Me.p4.TabStop = False
        Me.p4.Visible = False
        '
        'p6
        '
        Me.p6.BackColor = System.Drawing.Color.Transparent
        Me.p6.BackgroundImage = My.Resources.Resources.Help
        Me.p6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p6.Location = New System.Drawing.Point(12, 165)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(42, 38)
        Me.p6.TabIndex = 27
        Me.p6.TabStop = False
        Me.p6.Visible = False
        '
        'p8
        '
        Me.p8.BackgroundImage = My.Resources.Resources.Twitter
        Me.p8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p8.Location = New System.Drawing.Point(642, 532)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(31, 27)
        Me.p8.TabIndex = 28
        Me.p8.TabStop = False
        Me.p8.Visible = False
        '
        'p10
        '
        Me.p10.BackgroundImage = My.Resources.Resources.facebook
        Me.p10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.p10.Location = New System.Drawing.Point(484, 532)
        Me.p10.Name = "p10"
        Me.p10.Size = New System.Drawing.Size(34, 27)
        Me.p10.TabIndex = 29
        Me.p10.TabStop = False
        Me.p10.Visible = False
        '
        'P12
        '
        Me.P12.BackgroundImage = My.Resources.Resources.about_us
        Me.P12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P12.Location = New System.Drawing.Point(12, 208)
        Me.P12.Name = "P12"
        Me.P12.Size = New System.Drawing.Size(42, 33)
        Me.P12.TabIndex = 30
        Me.P12.TabStop = False
        Me.P12.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.SeaShell
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(-3, 461)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(354, 79)
        Me.PictureBox8.TabIndex = 166
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.Ads1
        Me.PictureBox1.ImageLocation = ""
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(812, 64)
        Me.PictureBox1.TabIndex = 223
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Teal
        Me.Label90.Location = New System.Drawing.Point(610, 445)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(137, 13)
        Me.Label90.TabIndex = 203
        Me.Label90.Text = """Click for more information"""
        Me.Label90.Visible = False
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn10.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "num"
        Me.DataGridViewTextBoxColumn11.HeaderText = "num"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'Num1BindingSource
        '
        Me.Num1BindingSource.DataMember = "num1"
        Me.Num1BindingSource.DataSource = Me.IsorNoDataSet
        '
        'IsorNoDataSet
        '
        Me.IsorNoDataSet.DataSetName = "IsorNoDataSet"
        Me.IsorNoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "FoodName"
        Me.DataGridViewTextBoxColumn1.HeaderText = "FoodName"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Calorie Numeric Unit"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Calorie Numeric Unit"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Calorie Unit"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Calorie Unit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Calorie"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Calorie"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "How much"
        Me.DataGridViewTextBoxColumn5.HeaderText = "How much"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'FoodsBindingSource
        '
        Me.FoodsBindingSource.DataMember = "Foods"
        Me.FoodsBindingSource.DataSource = Me.FoodsDataSet1
        '
        'FoodsDataSet1
        '
        Me.FoodsDataSet1.DataSetName = "FoodsDataSet1"
        Me.FoodsDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn6.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "mincal"
        Me.DataGridViewTextBoxColumn7.HeaderText = "mincal"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "muxcal"
        Me.DataGridViewTextBoxColumn8.HeaderText = "muxcal"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "defy"
        Me.DataGridViewTextBoxColumn9.HeaderText = "defy"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'MssystemBindingSource
        '
        Me.MssystemBindingSource.DataMember = "mssystem"
        Me.MssystemBindingSource.DataSource = Me.MysystemDataSet
        '
        'MysystemDataSet
        '
        Me.MysystemDataSet.DataSetName = "mysystemDataSet"
        Me.MysystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FoodsTableAdapter
        '
        Me.FoodsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FoodsTableAdapter = Me.FoodsTableAdapter
        Me.TableAdapterManager.UpdateOrder = FoodsCaloriesMeter.FoodsDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.mssystemTableAdapter = Me.MssystemTableAdapter
        Me.TableAdapterManager1.UpdateOrder = FoodsCaloriesMeter.mysystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MssystemTableAdapter
        '
        Me.MssystemTableAdapter.ClearBeforeFill = True
        '
        'Num1TableAdapter
        '
        Me.Num1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.num1TableAdapter = Me.Num1TableAdapter
        Me.TableAdapterManager2.UpdateOrder = FoodsCaloriesMeter.IsorNoDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'f1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(810, 579)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.UnitTextBox)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.t1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.la3)
        Me.Controls.Add(Me.la2)
        Me.Controls.Add(Me.la4)
        Me.Controls.Add(Me.b1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.l3)
        Me.Controls.Add(Me.L1)
        Me.Controls.Add(Me.l2)
        Me.Controls.Add(Me.l4)
        Me.Controls.Add(Me.L6)
        Me.Controls.Add(Me.l5)
        Me.Controls.Add(Me.p7)
        Me.Controls.Add(Me.p9)
        Me.Controls.Add(Me.P11)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p8)
        Me.Controls.Add(Me.p10)
        Me.Controls.Add(Me.P12)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Num1DataGridView)
        Me.Controls.Add(Me.FoodsDataGridView)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.MssystemDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "f1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Foods Calorie Meter"
        CType(Me.FoodsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MssystemDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Num1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IsorNoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FoodsDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MssystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MysystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents la4 As System.Windows.Forms.Label
    Friend WithEvents la2 As System.Windows.Forms.Label
    Friend WithEvents la3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FoodsDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents t1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents UnitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MssystemDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Num1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents p5 As System.Windows.Forms.PictureBox
    Friend WithEvents p7 As System.Windows.Forms.PictureBox
    Friend WithEvents p9 As System.Windows.Forms.PictureBox
    Friend WithEvents P11 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents p4 As System.Windows.Forms.PictureBox
    Friend WithEvents p6 As System.Windows.Forms.PictureBox
    Friend WithEvents p8 As System.Windows.Forms.PictureBox
    Friend WithEvents p10 As System.Windows.Forms.PictureBox
    Friend WithEvents P12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Num1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IsorNoDataSet As FoodsCaloriesMeter.IsorNoDataSet
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FoodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FoodsDataSet1 As FoodsCaloriesMeter.FoodsDataSet1
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MssystemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MysystemDataSet As FoodsCaloriesMeter.mysystemDataSet
    Friend WithEvents FoodsTableAdapter As FoodsCaloriesMeter.FoodsDataSet1TableAdapters.FoodsTableAdapter
    Friend WithEvents TableAdapterManager As FoodsCaloriesMeter.FoodsDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents TableAdapterManager1 As FoodsCaloriesMeter.mysystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MssystemTableAdapter As FoodsCaloriesMeter.mysystemDataSetTableAdapters.mssystemTableAdapter
    Friend WithEvents Num1TableAdapter As FoodsCaloriesMeter.IsorNoDataSetTableAdapters.num1TableAdapter
    Friend WithEvents TableAdapterManager2 As FoodsCaloriesMeter.IsorNoDataSetTableAdapters.TableAdapterManager
End Class
