<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class incomeFrm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(incomeFrm))
        Dim IdLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim AmmountLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Dim IncdateLabel As System.Windows.Forms.Label
        Me.DataSet1 = New WindowsApplication1.DataSet1()
        Me.IncomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IncomeBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.IncomeBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.AmmountTextBox = New System.Windows.Forms.TextBox()
        Me.CommentTextBox = New System.Windows.Forms.TextBox()
        Me.IncdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.IncomeDataGridView = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IncdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IdLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        AmmountLabel = New System.Windows.Forms.Label()
        CommentLabel = New System.Windows.Forms.Label()
        IncdateLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IncomeBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IncomeBindingNavigator.SuspendLayout()
        CType(Me.IncomeDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(784, 38)
        IdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(23, 17)
        IdLabel.TabIndex = 1
        IdLabel.Text = "id:"
        IdLabel.Visible = False
        '
        'TypeLabel
        '
        TypeLabel.AutoSize = True
        TypeLabel.Location = New System.Drawing.Point(15, 48)
        TypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(97, 17)
        TypeLabel.TabIndex = 3
        TypeLabel.Text = "Είδος Eσόδου"
        '
        'AmmountLabel
        '
        AmmountLabel.AutoSize = True
        AmmountLabel.Location = New System.Drawing.Point(15, 87)
        AmmountLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AmmountLabel.Name = "AmmountLabel"
        AmmountLabel.Size = New System.Drawing.Size(46, 17)
        AmmountLabel.TabIndex = 5
        AmmountLabel.Text = "Ποσό "
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(341, 48)
        CommentLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(49, 17)
        CommentLabel.TabIndex = 7
        CommentLabel.Text = "Σχόλια"
        '
        'IncdateLabel
        '
        IncdateLabel.AutoSize = True
        IncdateLabel.Location = New System.Drawing.Point(15, 127)
        IncdateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IncdateLabel.Name = "IncdateLabel"
        IncdateLabel.Size = New System.Drawing.Size(83, 17)
        IncdateLabel.TabIndex = 9
        IncdateLabel.Text = "Ημερομηνία"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IncomeBindingSource
        '
        Me.IncomeBindingSource.DataMember = "income"
        Me.IncomeBindingSource.DataSource = Me.DataSet1
        '
        'IncomeBindingNavigator
        '
        Me.IncomeBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.IncomeBindingNavigator.BindingSource = Me.IncomeBindingSource
        Me.IncomeBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.IncomeBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.IncomeBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.IncomeBindingNavigatorSaveItem})
        Me.IncomeBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.IncomeBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.IncomeBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.IncomeBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.IncomeBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.IncomeBindingNavigator.Name = "IncomeBindingNavigator"
        Me.IncomeBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.IncomeBindingNavigator.Size = New System.Drawing.Size(891, 25)
        Me.IncomeBindingNavigator.TabIndex = 0
        Me.IncomeBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(48, 22)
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(65, 24)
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
        'IncomeBindingNavigatorSaveItem
        '
        Me.IncomeBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.IncomeBindingNavigatorSaveItem.Image = CType(resources.GetObject("IncomeBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.IncomeBindingNavigatorSaveItem.Name = "IncomeBindingNavigatorSaveItem"
        Me.IncomeBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.IncomeBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncomeBindingSource, "id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(863, 34)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(12, 22)
        Me.IdTextBox.TabIndex = 2
        Me.IdTextBox.Visible = False
        '
        'TypeTextBox
        '
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncomeBindingSource, "type", True))
        Me.TypeTextBox.Location = New System.Drawing.Point(119, 48)
        Me.TypeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(204, 22)
        Me.TypeTextBox.TabIndex = 4
        '
        'AmmountTextBox
        '
        Me.AmmountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncomeBindingSource, "ammount", True))
        Me.AmmountTextBox.Location = New System.Drawing.Point(119, 87)
        Me.AmmountTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.AmmountTextBox.Name = "AmmountTextBox"
        Me.AmmountTextBox.Size = New System.Drawing.Size(68, 22)
        Me.AmmountTextBox.TabIndex = 6
        '
        'CommentTextBox
        '
        Me.CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.IncomeBindingSource, "comment", True))
        Me.CommentTextBox.Location = New System.Drawing.Point(403, 48)
        Me.CommentTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CommentTextBox.Multiline = True
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(472, 102)
        Me.CommentTextBox.TabIndex = 8
        '
        'IncdateDateTimePicker
        '
        Me.IncdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.IncomeBindingSource, "incdate", True))
        Me.IncdateDateTimePicker.Location = New System.Drawing.Point(119, 127)
        Me.IncdateDateTimePicker.Margin = New System.Windows.Forms.Padding(4)
        Me.IncdateDateTimePicker.Name = "IncdateDateTimePicker"
        Me.IncdateDateTimePicker.Size = New System.Drawing.Size(265, 22)
        Me.IncdateDateTimePicker.TabIndex = 10
        '
        'IncomeDataGridView
        '
        Me.IncomeDataGridView.AllowUserToAddRows = False
        Me.IncomeDataGridView.AllowUserToDeleteRows = False
        Me.IncomeDataGridView.AutoGenerateColumns = False
        Me.IncomeDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.IncomeDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.IncomeDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.IncdateDataGridViewTextBoxColumn, Me.AmmountDataGridViewTextBoxColumn, Me.CommentDataGridViewTextBoxColumn})
        Me.IncomeDataGridView.DataSource = Me.IncomeBindingSource
        Me.IncomeDataGridView.Location = New System.Drawing.Point(16, 159)
        Me.IncomeDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.IncomeDataGridView.Name = "IncomeDataGridView"
        Me.IncomeDataGridView.RowTemplate.Height = 24
        Me.IncomeDataGridView.Size = New System.Drawing.Size(860, 417)
        Me.IncomeDataGridView.TabIndex = 11
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Είδος"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'IncdateDataGridViewTextBoxColumn
        '
        Me.IncdateDataGridViewTextBoxColumn.DataPropertyName = "incdate"
        Me.IncdateDataGridViewTextBoxColumn.HeaderText = "Ημερομηνία"
        Me.IncdateDataGridViewTextBoxColumn.Name = "IncdateDataGridViewTextBoxColumn"
        '
        'AmmountDataGridViewTextBoxColumn
        '
        Me.AmmountDataGridViewTextBoxColumn.DataPropertyName = "ammount"
        Me.AmmountDataGridViewTextBoxColumn.HeaderText = "Ποσό €"
        Me.AmmountDataGridViewTextBoxColumn.Name = "AmmountDataGridViewTextBoxColumn"
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "Σχόλια"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        '
        'incomeFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 585)
        Me.Controls.Add(Me.IncomeDataGridView)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(TypeLabel)
        Me.Controls.Add(Me.TypeTextBox)
        Me.Controls.Add(AmmountLabel)
        Me.Controls.Add(Me.AmmountTextBox)
        Me.Controls.Add(CommentLabel)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Controls.Add(IncdateLabel)
        Me.Controls.Add(Me.IncdateDateTimePicker)
        Me.Controls.Add(Me.IncomeBindingNavigator)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "incomeFrm"
        Me.Text = "Εσοδα"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IncomeBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IncomeBindingNavigator.ResumeLayout(False)
        Me.IncomeBindingNavigator.PerformLayout()
        CType(Me.IncomeDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As WindowsApplication1.DataSet1
    Friend WithEvents IncomeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IncomeBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents IncomeBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AmmountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IncdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents IncomeDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AmmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
