<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsentajat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAsentajat))
        Me.TblAsentajatBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.TblAsentajatBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.TblAsentajatDataGridView = New System.Windows.Forms.DataGridView
        Me.btnSulje = New System.Windows.Forms.Button
        Me.btnTunnit = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TblAsentajatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WelneVan2DataSet = New WelneVan.DataSet1
        Me.TblAsentajatTableAdapter = New WelneVan.DataSet1TableAdapters.tblAsentajatTableAdapter
        CType(Me.TblAsentajatBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblAsentajatBindingNavigator.SuspendLayout()
        CType(Me.TblAsentajatDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAsentajatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WelneVan2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblAsentajatBindingNavigator
        '
        Me.TblAsentajatBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblAsentajatBindingNavigator.BindingSource = Me.TblAsentajatBindingSource
        Me.TblAsentajatBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblAsentajatBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblAsentajatBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblAsentajatBindingNavigatorSaveItem})
        Me.TblAsentajatBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblAsentajatBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblAsentajatBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblAsentajatBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblAsentajatBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblAsentajatBindingNavigator.Name = "TblAsentajatBindingNavigator"
        Me.TblAsentajatBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblAsentajatBindingNavigator.Size = New System.Drawing.Size(523, 25)
        Me.TblAsentajatBindingNavigator.TabIndex = 0
        Me.TblAsentajatBindingNavigator.Text = "BindingNavigator1"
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
        'TblAsentajatBindingNavigatorSaveItem
        '
        Me.TblAsentajatBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblAsentajatBindingNavigatorSaveItem.Image = CType(resources.GetObject("TblAsentajatBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.TblAsentajatBindingNavigatorSaveItem.Name = "TblAsentajatBindingNavigatorSaveItem"
        Me.TblAsentajatBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.TblAsentajatBindingNavigatorSaveItem.Text = "Save Data"
        '
        'TblAsentajatDataGridView
        '
        Me.TblAsentajatDataGridView.AutoGenerateColumns = False
        Me.TblAsentajatDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.TblAsentajatDataGridView.DataSource = Me.TblAsentajatBindingSource
        Me.TblAsentajatDataGridView.Location = New System.Drawing.Point(0, 28)
        Me.TblAsentajatDataGridView.Name = "TblAsentajatDataGridView"
        Me.TblAsentajatDataGridView.Size = New System.Drawing.Size(442, 220)
        Me.TblAsentajatDataGridView.TabIndex = 1
        '
        'btnSulje
        '
        Me.btnSulje.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSulje.Location = New System.Drawing.Point(24, 289)
        Me.btnSulje.Name = "btnSulje"
        Me.btnSulje.Size = New System.Drawing.Size(75, 23)
        Me.btnSulje.TabIndex = 2
        Me.btnSulje.Text = "Sulje"
        Me.btnSulje.UseVisualStyleBackColor = True
        '
        'btnTunnit
        '
        Me.btnTunnit.Location = New System.Drawing.Point(134, 288)
        Me.btnTunnit.Name = "btnTunnit"
        Me.btnTunnit.Size = New System.Drawing.Size(131, 23)
        Me.btnTunnit.TabIndex = 3
        Me.btnTunnit.Text = "Kuljettajan työtunnit"
        Me.btnTunnit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(27, 265)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(356, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Muutokset astuu voimaan vasta ohjelman sulkemisen jälkeen!"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Tunnus"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nimi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'TblAsentajatBindingSource
        '
        Me.TblAsentajatBindingSource.DataMember = "tblAsentajat"
        Me.TblAsentajatBindingSource.DataSource = Me.WelneVan2DataSet
        '
        'WelneVan2DataSet
        '
        Me.WelneVan2DataSet.DataSetName = "WelneVan2DataSet"
        Me.WelneVan2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblAsentajatTableAdapter
        '
        Me.TblAsentajatTableAdapter.ClearBeforeFill = True
        '
        'frmAsentajat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 346)
        Me.Controls.Add(Me.TblAsentajatBindingNavigator)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnTunnit)
        Me.Controls.Add(Me.btnSulje)
        Me.Controls.Add(Me.TblAsentajatDataGridView)
        Me.Name = "frmAsentajat"
        Me.Text = "Kuljettajien ylläpito"
        CType(Me.TblAsentajatBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblAsentajatBindingNavigator.ResumeLayout(False)
        Me.TblAsentajatBindingNavigator.PerformLayout()
        CType(Me.TblAsentajatDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAsentajatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WelneVan2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WelneVan2DataSet As WelneVan.DataSet1
    Friend WithEvents TblAsentajatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAsentajatTableAdapter As WelneVan.DataSet1TableAdapters.tblAsentajatTableAdapter
    Friend WithEvents TblAsentajatBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents TblAsentajatBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblAsentajatDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSulje As System.Windows.Forms.Button
    Friend WithEvents btnTunnit As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
