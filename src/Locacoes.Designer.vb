<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Locacoes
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
        Dim LocacaoIDLabel As System.Windows.Forms.Label
        Dim DvdIDLabel As System.Windows.Forms.Label
        Dim ClienteIDLabel As System.Windows.Forms.Label
        Dim DatalocacaoLabel As System.Windows.Forms.Label
        Dim DatadevolucaoLabel As System.Windows.Forms.Label
        Dim PrecoLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Locacoes))
        Me.LocadoraDataSet = New locadoraDVD.locadoraDataSet
        Me.LocacoesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocacoesTableAdapter = New locadoraDVD.locadoraDataSetTableAdapters.LocacoesTableAdapter
        Me.LocacoesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.LocacoesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.LocacaoIDTextBox = New System.Windows.Forms.TextBox
        Me.DvdIDComboBox = New System.Windows.Forms.ComboBox
        Me.DVDsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClienteIDComboBox = New System.Windows.Forms.ComboBox
        Me.ClientesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatalocacaoDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.DatadevolucaoDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.PrecoTextBox = New System.Windows.Forms.TextBox
        Me.DVDsTableAdapter = New locadoraDVD.locadoraDataSetTableAdapters.DVDsTableAdapter
        Me.ClientesTableAdapter = New locadoraDVD.locadoraDataSetTableAdapters.ClientesTableAdapter
        LocacaoIDLabel = New System.Windows.Forms.Label
        DvdIDLabel = New System.Windows.Forms.Label
        ClienteIDLabel = New System.Windows.Forms.Label
        DatalocacaoLabel = New System.Windows.Forms.Label
        DatadevolucaoLabel = New System.Windows.Forms.Label
        PrecoLabel = New System.Windows.Forms.Label
        CType(Me.LocadoraDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocacoesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocacoesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LocacoesBindingNavigator.SuspendLayout()
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LocacaoIDLabel
        '
        LocacaoIDLabel.AutoSize = True
        LocacaoIDLabel.Location = New System.Drawing.Point(25, 63)
        LocacaoIDLabel.Name = "LocacaoIDLabel"
        LocacaoIDLabel.Size = New System.Drawing.Size(62, 13)
        LocacaoIDLabel.TabIndex = 1
        LocacaoIDLabel.Text = "locacao ID:"
        '
        'DvdIDLabel
        '
        DvdIDLabel.AutoSize = True
        DvdIDLabel.Location = New System.Drawing.Point(25, 89)
        DvdIDLabel.Name = "DvdIDLabel"
        DvdIDLabel.Size = New System.Drawing.Size(64, 13)
        DvdIDLabel.TabIndex = 3
        DvdIDLabel.Text = "Título DVD:"
        '
        'ClienteIDLabel
        '
        ClienteIDLabel.AutoSize = True
        ClienteIDLabel.Location = New System.Drawing.Point(25, 116)
        ClienteIDLabel.Name = "ClienteIDLabel"
        ClienteIDLabel.Size = New System.Drawing.Size(72, 13)
        ClienteIDLabel.TabIndex = 5
        ClienteIDLabel.Text = "Nome cliente:"
        '
        'DatalocacaoLabel
        '
        DatalocacaoLabel.AutoSize = True
        DatalocacaoLabel.Location = New System.Drawing.Point(25, 144)
        DatalocacaoLabel.Name = "DatalocacaoLabel"
        DatalocacaoLabel.Size = New System.Drawing.Size(72, 13)
        DatalocacaoLabel.TabIndex = 7
        DatalocacaoLabel.Text = "data locacao:"
        '
        'DatadevolucaoLabel
        '
        DatadevolucaoLabel.AutoSize = True
        DatadevolucaoLabel.Location = New System.Drawing.Point(25, 170)
        DatadevolucaoLabel.Name = "DatadevolucaoLabel"
        DatadevolucaoLabel.Size = New System.Drawing.Size(84, 13)
        DatadevolucaoLabel.TabIndex = 9
        DatadevolucaoLabel.Text = "data devolucao:"
        '
        'PrecoLabel
        '
        PrecoLabel.AutoSize = True
        PrecoLabel.Location = New System.Drawing.Point(25, 195)
        PrecoLabel.Name = "PrecoLabel"
        PrecoLabel.Size = New System.Drawing.Size(37, 13)
        PrecoLabel.TabIndex = 11
        PrecoLabel.Text = "preco:"
        '
        'LocadoraDataSet
        '
        Me.LocadoraDataSet.DataSetName = "locadoraDataSet"
        Me.LocadoraDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LocacoesBindingSource
        '
        Me.LocacoesBindingSource.DataMember = "Locacoes"
        Me.LocacoesBindingSource.DataSource = Me.LocadoraDataSet
        '
        'LocacoesTableAdapter
        '
        Me.LocacoesTableAdapter.ClearBeforeFill = True
        '
        'LocacoesBindingNavigator
        '
        Me.LocacoesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.LocacoesBindingNavigator.BindingSource = Me.LocacoesBindingSource
        Me.LocacoesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.LocacoesBindingNavigator.CountItemFormat = "de {0}"
        Me.LocacoesBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.LocacoesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.LocacoesBindingNavigatorSaveItem})
        Me.LocacoesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.LocacoesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.LocacoesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.LocacoesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.LocacoesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.LocacoesBindingNavigator.Name = "LocacoesBindingNavigator"
        Me.LocacoesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.LocacoesBindingNavigator.Size = New System.Drawing.Size(384, 25)
        Me.LocacoesBindingNavigator.TabIndex = 0
        Me.LocacoesBindingNavigator.Text = "BindingNavigator1"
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
        'LocacoesBindingNavigatorSaveItem
        '
        Me.LocacoesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.LocacoesBindingNavigatorSaveItem.Image = CType(resources.GetObject("LocacoesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.LocacoesBindingNavigatorSaveItem.Name = "LocacoesBindingNavigatorSaveItem"
        Me.LocacoesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.LocacoesBindingNavigatorSaveItem.Text = "Save Data"
        '
        'LocacaoIDTextBox
        '
        Me.LocacaoIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocacoesBindingSource, "locacaoID", True))
        Me.LocacaoIDTextBox.Location = New System.Drawing.Point(112, 60)
        Me.LocacaoIDTextBox.Name = "LocacaoIDTextBox"
        Me.LocacaoIDTextBox.Size = New System.Drawing.Size(90, 20)
        Me.LocacaoIDTextBox.TabIndex = 2
        '
        'DvdIDComboBox
        '
        Me.DvdIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.LocacoesBindingSource, "dvdID", True))
        Me.DvdIDComboBox.DataSource = Me.DVDsBindingSource
        Me.DvdIDComboBox.DisplayMember = "titulo"
        Me.DvdIDComboBox.FormattingEnabled = True
        Me.DvdIDComboBox.Location = New System.Drawing.Point(112, 86)
        Me.DvdIDComboBox.Name = "DvdIDComboBox"
        Me.DvdIDComboBox.Size = New System.Drawing.Size(236, 21)
        Me.DvdIDComboBox.TabIndex = 4
        Me.DvdIDComboBox.ValueMember = "dvdID"
        '
        'DVDsBindingSource
        '
        Me.DVDsBindingSource.DataMember = "DVDs"
        Me.DVDsBindingSource.DataSource = Me.LocadoraDataSet
        '
        'ClienteIDComboBox
        '
        Me.ClienteIDComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.LocacoesBindingSource, "clienteID", True))
        Me.ClienteIDComboBox.DataSource = Me.ClientesBindingSource
        Me.ClienteIDComboBox.DisplayMember = "nome"
        Me.ClienteIDComboBox.FormattingEnabled = True
        Me.ClienteIDComboBox.Location = New System.Drawing.Point(112, 113)
        Me.ClienteIDComboBox.Name = "ClienteIDComboBox"
        Me.ClienteIDComboBox.Size = New System.Drawing.Size(236, 21)
        Me.ClienteIDComboBox.TabIndex = 6
        Me.ClienteIDComboBox.ValueMember = "clienteID"
        '
        'ClientesBindingSource
        '
        Me.ClientesBindingSource.DataMember = "Clientes"
        Me.ClientesBindingSource.DataSource = Me.LocadoraDataSet
        '
        'DatalocacaoDateTimePicker
        '
        Me.DatalocacaoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LocacoesBindingSource, "datalocacao", True))
        Me.DatalocacaoDateTimePicker.Location = New System.Drawing.Point(112, 140)
        Me.DatalocacaoDateTimePicker.Name = "DatalocacaoDateTimePicker"
        Me.DatalocacaoDateTimePicker.Size = New System.Drawing.Size(236, 20)
        Me.DatalocacaoDateTimePicker.TabIndex = 8
        '
        'DatadevolucaoDateTimePicker
        '
        Me.DatadevolucaoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.LocacoesBindingSource, "datadevolucao", True))
        Me.DatadevolucaoDateTimePicker.Location = New System.Drawing.Point(112, 166)
        Me.DatadevolucaoDateTimePicker.Name = "DatadevolucaoDateTimePicker"
        Me.DatadevolucaoDateTimePicker.Size = New System.Drawing.Size(236, 20)
        Me.DatadevolucaoDateTimePicker.TabIndex = 10
        Me.DatadevolucaoDateTimePicker.Value = New Date(2007, 6, 28, 0, 0, 0, 0)
        '
        'PrecoTextBox
        '
        Me.PrecoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.LocacoesBindingSource, "preco", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "C2"))
        Me.PrecoTextBox.Location = New System.Drawing.Point(112, 192)
        Me.PrecoTextBox.Name = "PrecoTextBox"
        Me.PrecoTextBox.Size = New System.Drawing.Size(90, 20)
        Me.PrecoTextBox.TabIndex = 12
        Me.PrecoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DVDsTableAdapter
        '
        Me.DVDsTableAdapter.ClearBeforeFill = True
        '
        'ClientesTableAdapter
        '
        Me.ClientesTableAdapter.ClearBeforeFill = True
        '
        'Locacoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 255)
        Me.Controls.Add(LocacaoIDLabel)
        Me.Controls.Add(Me.LocacaoIDTextBox)
        Me.Controls.Add(DvdIDLabel)
        Me.Controls.Add(Me.DvdIDComboBox)
        Me.Controls.Add(ClienteIDLabel)
        Me.Controls.Add(Me.ClienteIDComboBox)
        Me.Controls.Add(DatalocacaoLabel)
        Me.Controls.Add(Me.DatalocacaoDateTimePicker)
        Me.Controls.Add(DatadevolucaoLabel)
        Me.Controls.Add(Me.DatadevolucaoDateTimePicker)
        Me.Controls.Add(PrecoLabel)
        Me.Controls.Add(Me.PrecoTextBox)
        Me.Controls.Add(Me.LocacoesBindingNavigator)
        Me.Name = "Locacoes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Locacoes"
        CType(Me.LocadoraDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocacoesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocacoesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LocacoesBindingNavigator.ResumeLayout(False)
        Me.LocacoesBindingNavigator.PerformLayout()
        CType(Me.DVDsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LocadoraDataSet As locadoraDVD.locadoraDataSet
    Friend WithEvents LocacoesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LocacoesTableAdapter As locadoraDVD.locadoraDataSetTableAdapters.LocacoesTableAdapter
    Friend WithEvents LocacoesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LocacoesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents LocacaoIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DvdIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClienteIDComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents DatalocacaoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatadevolucaoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PrecoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DVDsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DVDsTableAdapter As locadoraDVD.locadoraDataSetTableAdapters.DVDsTableAdapter
    Friend WithEvents ClientesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientesTableAdapter As locadoraDVD.locadoraDataSetTableAdapters.ClientesTableAdapter
End Class
