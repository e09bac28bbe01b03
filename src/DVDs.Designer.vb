<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DVDs
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DvdIDLabel As System.Windows.Forms.Label
        Dim CategoriaLabel As System.Windows.Forms.Label
        Dim TituloLabel As System.Windows.Forms.Label
        Dim PrecoLabel As System.Windows.Forms.Label
        Dim QuantidadeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DVDs))
        Me.LocadoraDataSet = New locadoraDVD.locadoraDataSet
        Me.DVDsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DVDsTableAdapter = New locadoraDVD.locadoraDataSetTableAdapters.DVDsTableAdapter
        Me.DVDsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.DVDsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.DvdIDTextBox = New System.Windows.Forms.TextBox
        Me.CategoriaComboBox = New System.Windows.Forms.ComboBox
        Me.CategoriasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TituloTextBox = New System.Windows.Forms.TextBox
        Me.PrecoTextBox = New System.Windows.Forms.TextBox
        Me.QuantidadeTextBox = New System.Windows.Forms.TextBox
        Me.CategoriasTableAdapter = New locadoraDVD.locadoraDataSetTableAdapters.CategoriasTableAdapter
        DvdIDLabel = New System.Windows.Forms.Label
        CategoriaLabel = New System.Windows.Forms.Label
        TituloLabel = New System.Windows.Forms.Label
        PrecoLabel = New System.Windows.Forms.Label
        QuantidadeLabel = New System.Windows.Forms.Label
        CType(Me.LocadoraDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DVDsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DVDsBindingNavigator.SuspendLayout()
        CType(Me.CategoriasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DvdIDLabel
        '
        DvdIDLabel.AutoSize = True
        DvdIDLabel.Location = New System.Drawing.Point(39, 52)
        DvdIDLabel.Name = "DvdIDLabel"
        DvdIDLabel.Size = New System.Drawing.Size(42, 13)
        DvdIDLabel.TabIndex = 1
        DvdIDLabel.Text = "dvd ID:"
        '
        'CategoriaLabel
        '
        CategoriaLabel.AutoSize = True
        CategoriaLabel.Location = New System.Drawing.Point(39, 78)
        CategoriaLabel.Name = "CategoriaLabel"
        CategoriaLabel.Size = New System.Drawing.Size(54, 13)
        CategoriaLabel.TabIndex = 3
        CategoriaLabel.Text = "categoria:"
        '
        'TituloLabel
        '
        TituloLabel.AutoSize = True
        TituloLabel.Location = New System.Drawing.Point(39, 105)
        TituloLabel.Name = "TituloLabel"
        TituloLabel.Size = New System.Drawing.Size(32, 13)
        TituloLabel.TabIndex = 5
        TituloLabel.Text = "titulo:"
        '
        'PrecoLabel
        '
        PrecoLabel.AutoSize = True
        PrecoLabel.Location = New System.Drawing.Point(39, 131)
        PrecoLabel.Name = "PrecoLabel"
        PrecoLabel.Size = New System.Drawing.Size(37, 13)
        PrecoLabel.TabIndex = 7
        PrecoLabel.Text = "preco:"
        '
        'QuantidadeLabel
        '
        QuantidadeLabel.AutoSize = True
        QuantidadeLabel.Location = New System.Drawing.Point(39, 157)
        QuantidadeLabel.Name = "QuantidadeLabel"
        QuantidadeLabel.Size = New System.Drawing.Size(63, 13)
        QuantidadeLabel.TabIndex = 9
        QuantidadeLabel.Text = "quantidade:"
        '
        'LocadoraDataSet
        '
        Me.LocadoraDataSet.DataSetName = "locadoraDataSet"
        Me.LocadoraDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DVDsBindingSource
        '
        Me.DVDsBindingSource.DataMember = "DVDs"
        Me.DVDsBindingSource.DataSource = Me.LocadoraDataSet
        '
        'DVDsTableAdapter
        '
        Me.DVDsTableAdapter.ClearBeforeFill = True
        '
        'DVDsBindingNavigator
        '
        Me.DVDsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DVDsBindingNavigator.BindingSource = Me.DVDsBindingSource
        Me.DVDsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DVDsBindingNavigator.CountItemFormat = "de {0}"
        Me.DVDsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DVDsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DVDsBindingNavigatorSaveItem})
        Me.DVDsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DVDsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DVDsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DVDsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DVDsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DVDsBindingNavigator.Name = "DVDsBindingNavigator"
        Me.DVDsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DVDsBindingNavigator.Size = New System.Drawing.Size(311, 25)
        Me.DVDsBindingNavigator.TabIndex = 0
        Me.DVDsBindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(38, 22)
        Me.BindingNavigatorCountItem.Text = "de {0}"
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
        'DVDsBindingNavigatorSaveItem
        '
        Me.DVDsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DVDsBindingNavigatorSaveItem.Image = CType(resources.GetObject("DVDsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DVDsBindingNavigatorSaveItem.Name = "DVDsBindingNavigatorSaveItem"
        Me.DVDsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.DVDsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DvdIDTextBox
        '
        Me.DvdIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DVDsBindingSource, "dvdID", True))
        Me.DvdIDTextBox.Location = New System.Drawing.Point(108, 49)
        Me.DvdIDTextBox.Name = "DvdIDTextBox"
        Me.DvdIDTextBox.Size = New System.Drawing.Size(60, 20)
        Me.DvdIDTextBox.TabIndex = 2
        '
        'CategoriaComboBox
        '
        Me.CategoriaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.DVDsBindingSource, "categoria", True))
        Me.CategoriaComboBox.DataSource = Me.CategoriasBindingSource
        Me.CategoriaComboBox.DisplayMember = "descricao"
        Me.CategoriaComboBox.FormattingEnabled = True
        Me.CategoriaComboBox.Location = New System.Drawing.Point(108, 75)
        Me.CategoriaComboBox.Name = "CategoriaComboBox"
        Me.CategoriaComboBox.Size = New System.Drawing.Size(163, 21)
        Me.CategoriaComboBox.TabIndex = 4
        Me.CategoriaComboBox.ValueMember = "categoriaID"
        '
        'CategoriasBindingSource
        '
        Me.CategoriasBindingSource.DataMember = "Categorias"
        Me.CategoriasBindingSource.DataSource = Me.LocadoraDataSet
        '
        'TituloTextBox
        '
        Me.TituloTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DVDsBindingSource, "titulo", True))
        Me.TituloTextBox.Location = New System.Drawing.Point(108, 102)
        Me.TituloTextBox.Name = "TituloTextBox"
        Me.TituloTextBox.Size = New System.Drawing.Size(163, 20)
        Me.TituloTextBox.TabIndex = 6
        '
        'PrecoTextBox
        '
        Me.PrecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DVDsBindingSource, "preco", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.PrecoTextBox.Location = New System.Drawing.Point(108, 128)
        Me.PrecoTextBox.Name = "PrecoTextBox"
        Me.PrecoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.PrecoTextBox.TabIndex = 8
        '
        'QuantidadeTextBox
        '
        Me.QuantidadeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DVDsBindingSource, "quantidade", True))
        Me.QuantidadeTextBox.Location = New System.Drawing.Point(108, 154)
        Me.QuantidadeTextBox.Name = "QuantidadeTextBox"
        Me.QuantidadeTextBox.Size = New System.Drawing.Size(60, 20)
        Me.QuantidadeTextBox.TabIndex = 10
        Me.QuantidadeTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CategoriasTableAdapter
        '
        Me.CategoriasTableAdapter.ClearBeforeFill = True
        '
        'DVDs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 212)
        Me.Controls.Add(DvdIDLabel)
        Me.Controls.Add(Me.DvdIDTextBox)
        Me.Controls.Add(CategoriaLabel)
        Me.Controls.Add(Me.CategoriaComboBox)
        Me.Controls.Add(TituloLabel)
        Me.Controls.Add(Me.TituloTextBox)
        Me.Controls.Add(PrecoLabel)
        Me.Controls.Add(Me.PrecoTextBox)
        Me.Controls.Add(QuantidadeLabel)
        Me.Controls.Add(Me.QuantidadeTextBox)
        Me.Controls.Add(Me.DVDsBindingNavigator)
        Me.Name = "DVDs"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DVDs"
        CType(Me.LocadoraDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DVDsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DVDsBindingNavigator.ResumeLayout(False)
        Me.DVDsBindingNavigator.PerformLayout()
        CType(Me.CategoriasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LocadoraDataSet As locadoraDVD.locadoraDataSet
    Friend WithEvents DVDsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DVDsTableAdapter As locadoraDVD.locadoraDataSetTableAdapters.DVDsTableAdapter
    Friend WithEvents DVDsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents DVDsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DvdIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoriaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TituloTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantidadeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoriasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CategoriasTableAdapter As locadoraDVD.locadoraDataSetTableAdapters.CategoriasTableAdapter
End Class
