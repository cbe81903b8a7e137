<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class expences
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
        Dim IdLabel As System.Windows.Forms.Label
        Dim TypeLabel As System.Windows.Forms.Label
        Dim CostLabel As System.Windows.Forms.Label
        Dim CommentLabel As System.Windows.Forms.Label
        Dim ExpdateLabel As System.Windows.Forms.Label
        Dim SupplierLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(expences))
        Me.DataSet1 = New WindowsApplication1.DataSet1()
        Me.ExpencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExpencesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ExpencesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.TypeTextBox = New System.Windows.Forms.TextBox()
        Me.CommentTextBox = New System.Windows.Forms.TextBox()
        Me.ExpdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SupplierTextBox = New System.Windows.Forms.TextBox()
        Me.CostTextBox = New System.Windows.Forms.TextBox()
        Me.ExpencesDataGridView = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExpdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SupplierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CommentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        IdLabel = New System.Windows.Forms.Label()
        TypeLabel = New System.Windows.Forms.Label()
        CostLabel = New System.Windows.Forms.Label()
        CommentLabel = New System.Windows.Forms.Label()
        ExpdateLabel = New System.Windows.Forms.Label()
        SupplierLabel = New System.Windows.Forms.Label()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpencesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExpencesBindingNavigator.SuspendLayout()
        CType(Me.ExpencesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(876, 38)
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
        TypeLabel.Location = New System.Drawing.Point(12, 46)
        TypeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TypeLabel.Name = "TypeLabel"
        TypeLabel.Size = New System.Drawing.Size(104, 17)
        TypeLabel.TabIndex = 3
        TypeLabel.Text = "Είδος Δαπάνης"
        '
        'CostLabel
        '
        CostLabel.AutoSize = True
        CostLabel.Location = New System.Drawing.Point(12, 78)
        CostLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CostLabel.Name = "CostLabel"
        CostLabel.Size = New System.Drawing.Size(46, 17)
        CostLabel.TabIndex = 5
        CostLabel.Text = "Ποσό "
        '
        'CommentLabel
        '
        CommentLabel.AutoSize = True
        CommentLabel.Location = New System.Drawing.Point(421, 46)
        CommentLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CommentLabel.Name = "CommentLabel"
        CommentLabel.Size = New System.Drawing.Size(49, 17)
        CommentLabel.TabIndex = 7
        CommentLabel.Text = "Σχόλια"
        '
        'ExpdateLabel
        '
        ExpdateLabel.AutoSize = True
        ExpdateLabel.Location = New System.Drawing.Point(12, 108)
        ExpdateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ExpdateLabel.Name = "ExpdateLabel"
        ExpdateLabel.Size = New System.Drawing.Size(83, 17)
        ExpdateLabel.TabIndex = 9
        ExpdateLabel.Text = "Ημερομηνία"
        '
        'SupplierLabel
        '
        SupplierLabel.AutoSize = True
        SupplierLabel.Location = New System.Drawing.Point(12, 139)
        SupplierLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SupplierLabel.Name = "SupplierLabel"
        SupplierLabel.Size = New System.Drawing.Size(96, 17)
        SupplierLabel.TabIndex = 11
        SupplierLabel.Text = "Προμηθευτής"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExpencesBindingSource
        '
        Me.ExpencesBindingSource.DataMember = "expences"
        Me.ExpencesBindingSource.DataSource = Me.DataSet1
        '
        'ExpencesBindingNavigator
        '
        Me.ExpencesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ExpencesBindingNavigator.BindingSource = Me.ExpencesBindingSource
        Me.ExpencesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ExpencesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ExpencesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ExpencesBindingNavigatorSaveItem})
        Me.ExpencesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ExpencesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ExpencesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ExpencesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ExpencesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ExpencesBindingNavigator.Name = "ExpencesBindingNavigator"
        Me.ExpencesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ExpencesBindingNavigator.Size = New System.Drawing.Size(1031, 25)
        Me.ExpencesBindingNavigator.TabIndex = 0
        Me.ExpencesBindingNavigator.Text = "BindingNavigator1"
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
        'ExpencesBindingNavigatorSaveItem
        '
        Me.ExpencesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ExpencesBindingNavigatorSaveItem.Image = CType(resources.GetObject("ExpencesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ExpencesBindingNavigatorSaveItem.Name = "ExpencesBindingNavigatorSaveItem"
        Me.ExpencesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ExpencesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpencesBindingSource, "id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(908, 38)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(12, 22)
        Me.IdTextBox.TabIndex = 2
        Me.IdTextBox.Visible = False
        '
        'TypeTextBox
        '
        Me.TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpencesBindingSource, "type", True))
        Me.TypeTextBox.Location = New System.Drawing.Point(132, 42)
        Me.TypeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.TypeTextBox.Name = "TypeTextBox"
        Me.TypeTextBox.Size = New System.Drawing.Size(265, 22)
        Me.TypeTextBox.TabIndex = 4
        '
        'CommentTextBox
        '
        Me.CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpencesBindingSource, "comment", True))
        Me.CommentTextBox.Location = New System.Drawing.Point(425, 65)
        Me.CommentTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CommentTextBox.Multiline = True
        Me.CommentTextBox.Name = "CommentTextBox"
        Me.CommentTextBox.Size = New System.Drawing.Size(577, 94)
        Me.CommentTextBox.TabIndex = 8
        '
        'ExpdateDateTimePicker
        '
        Me.ExpdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ExpencesBindingSource, "expdate", True))
        Me.ExpdateDateTimePicker.Location = New System.Drawing.Point(132, 103)
        Me.ExpdateDateTimePicker.Margin = New System.Windows.Forms.Padding(4)
        Me.ExpdateDateTimePicker.Name = "ExpdateDateTimePicker"
        Me.ExpdateDateTimePicker.Size = New System.Drawing.Size(265, 22)
        Me.ExpdateDateTimePicker.TabIndex = 10
        '
        'SupplierTextBox
        '
        Me.SupplierTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpencesBindingSource, "supplier", True))
        Me.SupplierTextBox.Location = New System.Drawing.Point(132, 135)
        Me.SupplierTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SupplierTextBox.Name = "SupplierTextBox"
        Me.SupplierTextBox.Size = New System.Drawing.Size(265, 22)
        Me.SupplierTextBox.TabIndex = 12
        '
        'CostTextBox
        '
        Me.CostTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ExpencesBindingSource, "cost", True))
        Me.CostTextBox.Location = New System.Drawing.Point(132, 73)
        Me.CostTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CostTextBox.Name = "CostTextBox"
        Me.CostTextBox.Size = New System.Drawing.Size(69, 22)
        Me.CostTextBox.TabIndex = 14
        '
        'ExpencesDataGridView
        '
        Me.ExpencesDataGridView.AllowUserToAddRows = False
        Me.ExpencesDataGridView.AllowUserToDeleteRows = False
        Me.ExpencesDataGridView.AllowUserToResizeColumns = False
        Me.ExpencesDataGridView.AllowUserToResizeRows = False
        Me.ExpencesDataGridView.AutoGenerateColumns = False
        Me.ExpencesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.ExpencesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ExpencesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExpencesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.ExpdateDataGridViewTextBoxColumn, Me.SupplierDataGridViewTextBoxColumn, Me.CostDataGridViewTextBoxColumn, Me.TypeDataGridViewTextBoxColumn, Me.CommentDataGridViewTextBoxColumn})
        Me.ExpencesDataGridView.DataSource = Me.ExpencesBindingSource
        Me.ExpencesDataGridView.Location = New System.Drawing.Point(16, 167)
        Me.ExpencesDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.ExpencesDataGridView.Name = "ExpencesDataGridView"
        Me.ExpencesDataGridView.RowTemplate.Height = 24
        Me.ExpencesDataGridView.Size = New System.Drawing.Size(988, 404)
        Me.ExpencesDataGridView.TabIndex = 13
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        Me.IdDataGridViewTextBoxColumn.Visible = False
        '
        'ExpdateDataGridViewTextBoxColumn
        '
        Me.ExpdateDataGridViewTextBoxColumn.DataPropertyName = "expdate"
        Me.ExpdateDataGridViewTextBoxColumn.HeaderText = "Ημερομηνία"
        Me.ExpdateDataGridViewTextBoxColumn.Name = "ExpdateDataGridViewTextBoxColumn"
        '
        'SupplierDataGridViewTextBoxColumn
        '
        Me.SupplierDataGridViewTextBoxColumn.DataPropertyName = "supplier"
        Me.SupplierDataGridViewTextBoxColumn.HeaderText = "Προμηθευτής"
        Me.SupplierDataGridViewTextBoxColumn.Name = "SupplierDataGridViewTextBoxColumn"
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "cost"
        Me.CostDataGridViewTextBoxColumn.HeaderText = "Ποσό €"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Είδος Δαπάνης"
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        '
        'CommentDataGridViewTextBoxColumn
        '
        Me.CommentDataGridViewTextBoxColumn.DataPropertyName = "comment"
        Me.CommentDataGridViewTextBoxColumn.HeaderText = "Σχόλια"
        Me.CommentDataGridViewTextBoxColumn.Name = "CommentDataGridViewTextBoxColumn"
        '
        'expences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1031, 596)
        Me.Controls.Add(Me.CostTextBox)
        Me.Controls.Add(Me.ExpencesDataGridView)
        Me.Controls.Add(IdLabel)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(TypeLabel)
        Me.Controls.Add(Me.TypeTextBox)
        Me.Controls.Add(CostLabel)
        Me.Controls.Add(CommentLabel)
        Me.Controls.Add(Me.CommentTextBox)
        Me.Controls.Add(ExpdateLabel)
        Me.Controls.Add(Me.ExpdateDateTimePicker)
        Me.Controls.Add(SupplierLabel)
        Me.Controls.Add(Me.SupplierTextBox)
        Me.Controls.Add(Me.ExpencesBindingNavigator)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "expences"
        Me.Text = "Eξοδα"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpencesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExpencesBindingNavigator.ResumeLayout(False)
        Me.ExpencesBindingNavigator.PerformLayout()
        CType(Me.ExpencesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet1 As WindowsApplication1.DataSet1
    Friend WithEvents ExpencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ExpencesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ExpencesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SupplierTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpencesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CommentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
