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
        Dim BuydateLabel As System.Windows.Forms.Label
        Dim CommentsLabel As System.Windows.Forms.Label
        Dim FramesLabel As System.Windows.Forms.Label
        Dim IdLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim NumberLabel As System.Windows.Forms.Label
        Dim QueenageLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.InspectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HiveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New WindowsApplication1.DataSet1()
        Me.HiveBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.HiveBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IdTextBox1 = New System.Windows.Forms.TextBox()
        Me.NumberTextBox = New System.Windows.Forms.TextBox()
        Me.FramesTextBox = New System.Windows.Forms.TextBox()
        Me.BuydateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.CommentsTextBox = New System.Windows.Forms.TextBox()
        Me.QueenageTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.InspectDataGridView = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ΑρχείοToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ΕξοδαToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ΕσοδαToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ΙσολογισμόςToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LocationTextBox = New System.Windows.Forms.TextBox()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.desease = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.supplytype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IdLabel = New System.Windows.Forms.Label()
        NumberLabel = New System.Windows.Forms.Label()
        FramesLabel = New System.Windows.Forms.Label()
        BuydateLabel = New System.Windows.Forms.Label()
        CommentsLabel = New System.Windows.Forms.Label()
        QueenageLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        CType(Me.InspectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HiveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HiveBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HiveBindingNavigator.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.InspectDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(315, 15)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(18, 13)
        IdLabel.TabIndex = 1
        IdLabel.Text = "id:"
        IdLabel.Visible = False
        '
        'NumberLabel
        '
        NumberLabel.AutoSize = True
        NumberLabel.Location = New System.Drawing.Point(12, 93)
        NumberLabel.Name = "NumberLabel"
        NumberLabel.Size = New System.Drawing.Size(47, 13)
        NumberLabel.TabIndex = 3
        NumberLabel.Text = "Αριθμός"
        '
        'FramesLabel
        '
        FramesLabel.AutoSize = True
        FramesLabel.Location = New System.Drawing.Point(12, 159)
        FramesLabel.Name = "FramesLabel"
        FramesLabel.Size = New System.Drawing.Size(46, 13)
        FramesLabel.TabIndex = 5
        FramesLabel.Text = "Πλαίσια"
        '
        'BuydateLabel
        '
        BuydateLabel.AutoSize = True
        BuydateLabel.Location = New System.Drawing.Point(12, 126)
        BuydateLabel.Name = "BuydateLabel"
        BuydateLabel.Size = New System.Drawing.Size(64, 13)
        BuydateLabel.TabIndex = 7
        BuydateLabel.Text = "Ημ, Αγορας"
        '
        'CommentsLabel
        '
        CommentsLabel.AutoSize = True
        CommentsLabel.Location = New System.Drawing.Point(315, 56)
        CommentsLabel.Name = "CommentsLabel"
        CommentsLabel.Size = New System.Drawing.Size(41, 13)
        CommentsLabel.TabIndex = 9
        CommentsLabel.Text = "Σχόλια"
        '
        'QueenageLabel
        '
        QueenageLabel.AutoSize = True
        QueenageLabel.Location = New System.Drawing.Point(150, 159)
        QueenageLabel.Name = "QueenageLabel"
        QueenageLabel.Size = New System.Drawing.Size(92, 13)
        QueenageLabel.TabIndex = 23
        QueenageLabel.Text = "Ετος Βασίλισσας"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(112, 93)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(60, 13)
        LocationLabel.TabIndex = 28
        LocationLabel.Text = "Τοποθεσία"
        '
        'InspectBindingSource
        '
        Me.InspectBindingSource.DataMember = "FK_hive_inspect"
        Me.InspectBindingSource.DataSource = Me.HiveBindingSource
        '
        'HiveBindingSource
        '
        Me.HiveBindingSource.DataMember = "hive"
        Me.HiveBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HiveBindingNavigator
        '
        Me.HiveBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.HiveBindingNavigator.BindingSource = Me.HiveBindingSource
        Me.HiveBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HiveBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.HiveBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.HiveBindingNavigatorSaveItem})
        Me.HiveBindingNavigator.Location = New System.Drawing.Point(0, 24)
        Me.HiveBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HiveBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HiveBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HiveBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HiveBindingNavigator.Name = "HiveBindingNavigator"
        Me.HiveBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HiveBindingNavigator.Size = New System.Drawing.Size(1118, 25)
        Me.HiveBindingNavigator.TabIndex = 13
        Me.HiveBindingNavigator.Text = "BindingNavigator1"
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
        'HiveBindingNavigatorSaveItem
        '
        Me.HiveBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HiveBindingNavigatorSaveItem.Image = CType(resources.GetObject("HiveBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.HiveBindingNavigatorSaveItem.Name = "HiveBindingNavigatorSaveItem"
        Me.HiveBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.HiveBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdTextBox1
        '
        Me.IdTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HiveBindingSource, "id", True))
        Me.IdTextBox1.Location = New System.Drawing.Point(106, 156)
        Me.IdTextBox1.Name = "IdTextBox1"
        Me.IdTextBox1.Size = New System.Drawing.Size(40, 20)
        Me.IdTextBox1.TabIndex = 14
        Me.IdTextBox1.Visible = False
        '
        'NumberTextBox
        '
        Me.NumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HiveBindingSource, "number", True))
        Me.NumberTextBox.Location = New System.Drawing.Point(66, 89)
        Me.NumberTextBox.Name = "NumberTextBox"
        Me.NumberTextBox.Size = New System.Drawing.Size(34, 20)
        Me.NumberTextBox.TabIndex = 16
        '
        'FramesTextBox
        '
        Me.FramesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HiveBindingSource, "frames", True))
        Me.FramesTextBox.Location = New System.Drawing.Point(66, 155)
        Me.FramesTextBox.Name = "FramesTextBox"
        Me.FramesTextBox.Size = New System.Drawing.Size(34, 20)
        Me.FramesTextBox.TabIndex = 18
        '
        'BuydateDateTimePicker
        '
        Me.BuydateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HiveBindingSource, "buydate", True))
        Me.BuydateDateTimePicker.Location = New System.Drawing.Point(82, 122)
        Me.BuydateDateTimePicker.Name = "BuydateDateTimePicker"
        Me.BuydateDateTimePicker.Size = New System.Drawing.Size(228, 20)
        Me.BuydateDateTimePicker.TabIndex = 20
        '
        'CommentsTextBox
        '
        Me.CommentsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HiveBindingSource, "comments", True))
        Me.CommentsTextBox.Location = New System.Drawing.Point(318, 78)
        Me.CommentsTextBox.Multiline = True
        Me.CommentsTextBox.Name = "CommentsTextBox"
        Me.CommentsTextBox.Size = New System.Drawing.Size(465, 111)
        Me.CommentsTextBox.TabIndex = 22
        '
        'QueenageTextBox
        '
        Me.QueenageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HiveBindingSource, "queenage", True))
        Me.QueenageTextBox.Location = New System.Drawing.Point(258, 155)
        Me.QueenageTextBox.Name = "QueenageTextBox"
        Me.QueenageTextBox.Size = New System.Drawing.Size(52, 20)
        Me.QueenageTextBox.TabIndex = 24
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(920, 62)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 146)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 25
        Me.PictureBox1.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(817, 138)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 31)
        Me.TextBox1.TabIndex = 26
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.InspectDataGridView)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 3, 3, 3)
        Me.TabPage1.Size = New System.Drawing.Size(1094, 404)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Επιθεωρήσεις"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'InspectDataGridView
        '
        Me.InspectDataGridView.AutoGenerateColumns = False
        Me.InspectDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.InspectDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.InspectDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.InspectDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InspectDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.desease, Me.supplytype, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.comments})
        Me.InspectDataGridView.DataSource = Me.InspectBindingSource
        Me.InspectDataGridView.Location = New System.Drawing.Point(0, 3)
        Me.InspectDataGridView.Name = "InspectDataGridView"
        Me.InspectDataGridView.RowTemplate.Height = 24
        Me.InspectDataGridView.Size = New System.Drawing.Size(1098, 398)
        Me.InspectDataGridView.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(2, 193)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1102, 430)
        Me.TabControl1.TabIndex = 12
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΑρχείοToolStripMenuItem, Me.AboutToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1118, 24)
        Me.MenuStrip1.TabIndex = 27
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ΑρχείοToolStripMenuItem
        '
        Me.ΑρχείοToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕξοδαToolStripMenuItem, Me.ΕσοδαToolStripMenuItem, Me.ΙσολογισμόςToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ΑρχείοToolStripMenuItem.Name = "ΑρχείοToolStripMenuItem"
        Me.ΑρχείοToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ΑρχείοToolStripMenuItem.Text = "Αρχείο"
        '
        'ΕξοδαToolStripMenuItem
        '
        Me.ΕξοδαToolStripMenuItem.Name = "ΕξοδαToolStripMenuItem"
        Me.ΕξοδαToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ΕξοδαToolStripMenuItem.Text = "Εξοδα"
        '
        'ΕσοδαToolStripMenuItem
        '
        Me.ΕσοδαToolStripMenuItem.Name = "ΕσοδαToolStripMenuItem"
        Me.ΕσοδαToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ΕσοδαToolStripMenuItem.Text = "Εσοδα"
        '
        'ΙσολογισμόςToolStripMenuItem
        '
        Me.ΙσολογισμόςToolStripMenuItem.Name = "ΙσολογισμόςToolStripMenuItem"
        Me.ΙσολογισμόςToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ΙσολογισμόςToolStripMenuItem.Text = "Ισολογισμός"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ExitToolStripMenuItem.Text = "Εxit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.UpdateToolStripMenuItem.Text = "Update"
        Me.UpdateToolStripMenuItem.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 19)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Πληροφορίες Κυψέλης"
        '
        'LocationTextBox
        '
        Me.LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HiveBindingSource, "location", True))
        Me.LocationTextBox.Location = New System.Drawing.Point(175, 89)
        Me.LocationTextBox.Name = "LocationTextBox"
        Me.LocationTextBox.Size = New System.Drawing.Size(135, 20)
        Me.LocationTextBox.TabIndex = 29
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "insdate"
        DataGridViewCellStyle9.Format = "d"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ημερομηνία"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "temp"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Θερμοκρασία"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "entrance"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Κίνηση Εισόδου"
        Me.DataGridViewTextBoxColumn4.Items.AddRange(New Object() {"Μεγάλη", "Μέτρια", "Μικρή", "Καθόλου"})
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'desease
        '
        Me.desease.DataPropertyName = "desease"
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.desease.DefaultCellStyle = DataGridViewCellStyle10
        Me.desease.HeaderText = "Ασθένεια"
        Me.desease.Name = "desease"
        '
        'supplytype
        '
        Me.supplytype.DataPropertyName = "supplytype"
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.supplytype.DefaultCellStyle = DataGridViewCellStyle11
        Me.supplytype.HeaderText = "Tροφοδότηση"
        Me.supplytype.MinimumWidth = 25
        Me.supplytype.Name = "supplytype"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "pollenbees"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.NullValue = False
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridViewCheckBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Συλλογή Γύρης"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 78
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "openlarva"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Αοιχτός Γόνος"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "closedlarva"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Κλειστός γόνος"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "frameshoney"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Πλαίσια Μελιού"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "framespollen"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Πλαίσια Γύρης"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "framesnectar"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Πλαίσια με Νέκταρ"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "framesbees"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Πλαίσια Πληθυσμού"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "eggs"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Αυγά"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "hiveid"
        Me.DataGridViewTextBoxColumn12.HeaderText = "hiveid"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "queenborn"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Γέννα Βασίλισσας"
        Me.DataGridViewTextBoxColumn13.Items.AddRange(New Object() {"Καλή", "Μέτρια", "Κακή"})
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'comments
        '
        Me.comments.DataPropertyName = "comments"
        Me.comments.HeaderText = "Σχόλια"
        Me.comments.Name = "comments"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1118, 632)
        Me.Controls.Add(LocationLabel)
        Me.Controls.Add(Me.LocationTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.IdTextBox1)
        Me.Controls.Add(Me.NumberTextBox)
        Me.Controls.Add(Me.FramesTextBox)
        Me.Controls.Add(Me.BuydateDateTimePicker)
        Me.Controls.Add(Me.CommentsTextBox)
        Me.Controls.Add(QueenageLabel)
        Me.Controls.Add(Me.QueenageTextBox)
        Me.Controls.Add(Me.HiveBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(NumberLabel)
        Me.Controls.Add(FramesLabel)
        Me.Controls.Add(BuydateLabel)
        Me.Controls.Add(CommentsLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kυψέλη"
        CType(Me.InspectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HiveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HiveBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HiveBindingNavigator.ResumeLayout(False)
        Me.HiveBindingNavigator.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.InspectDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As WindowsApplication1.DataSet1
    Friend WithEvents HiveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HiveBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents HiveBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FramesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BuydateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CommentsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QueenageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InspectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents InspectDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ΑρχείοToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΕξοδαToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΕσοδαToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ΙσολογισμόςToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents desease As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents supplytype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents comments As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
