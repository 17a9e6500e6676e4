<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ClassNameLabel = New System.Windows.Forms.Label()
        Me.ClassNameTextBox = New System.Windows.Forms.TextBox()
        Me.PrefixGroupBox = New System.Windows.Forms.GroupBox()
        Me._RadioButton = New System.Windows.Forms.RadioButton()
        Me.mRadioButton = New System.Windows.Forms.RadioButton()
        Me.PropertiesGroupBox = New System.Windows.Forms.GroupBox()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.AddNewButton = New System.Windows.Forms.Button()
        Me.PropertiesDataGridView = New System.Windows.Forms.DataGridView()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataTypeDataGridViewComboBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.IsReadOnlyDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsWriteOnlyDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsArrayDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsListDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MemberVariableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileCheckBox = New System.Windows.Forms.CheckBox()
        Me.PrefixLabel = New System.Windows.Forms.Label()
        Me.GenerateClassButton = New System.Windows.Forms.Button()
        Me.PrefixGroupBox.SuspendLayout()
        Me.PropertiesGroupBox.SuspendLayout()
        CType(Me.PropertiesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemberVariableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ClassNameLabel
        '
        Me.ClassNameLabel.AutoSize = True
        Me.ClassNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClassNameLabel.Location = New System.Drawing.Point(13, 15)
        Me.ClassNameLabel.Name = "ClassNameLabel"
        Me.ClassNameLabel.Size = New System.Drawing.Size(115, 16)
        Me.ClassNameLabel.TabIndex = 0
        Me.ClassNameLabel.Text = "Nome da Classe :"
        '
        'ClassNameTextBox
        '
        Me.ClassNameTextBox.Location = New System.Drawing.Point(261, 12)
        Me.ClassNameTextBox.Name = "ClassNameTextBox"
        Me.ClassNameTextBox.Size = New System.Drawing.Size(219, 20)
        Me.ClassNameTextBox.TabIndex = 1
        Me.ClassNameTextBox.Text = "Class1"
        '
        'PrefixGroupBox
        '
        Me.PrefixGroupBox.Controls.Add(Me._RadioButton)
        Me.PrefixGroupBox.Controls.Add(Me.mRadioButton)
        Me.PrefixGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrefixGroupBox.Location = New System.Drawing.Point(261, 38)
        Me.PrefixGroupBox.Name = "PrefixGroupBox"
        Me.PrefixGroupBox.Size = New System.Drawing.Size(78, 31)
        Me.PrefixGroupBox.TabIndex = 3
        Me.PrefixGroupBox.TabStop = False
        '
        '_RadioButton
        '
        Me._RadioButton.AutoSize = True
        Me._RadioButton.Location = New System.Drawing.Point(45, 10)
        Me._RadioButton.Name = "_RadioButton"
        Me._RadioButton.Size = New System.Drawing.Size(31, 17)
        Me._RadioButton.TabIndex = 5
        Me._RadioButton.Text = "_"
        Me._RadioButton.UseVisualStyleBackColor = True
        '
        'mRadioButton
        '
        Me.mRadioButton.AutoSize = True
        Me.mRadioButton.Checked = True
        Me.mRadioButton.Location = New System.Drawing.Point(6, 10)
        Me.mRadioButton.Name = "mRadioButton"
        Me.mRadioButton.Size = New System.Drawing.Size(33, 17)
        Me.mRadioButton.TabIndex = 4
        Me.mRadioButton.TabStop = True
        Me.mRadioButton.Text = "m"
        Me.mRadioButton.UseVisualStyleBackColor = True
        '
        'PropertiesGroupBox
        '
        Me.PropertiesGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PropertiesGroupBox.Controls.Add(Me.DeleteButton)
        Me.PropertiesGroupBox.Controls.Add(Me.AddNewButton)
        Me.PropertiesGroupBox.Controls.Add(Me.PropertiesDataGridView)
        Me.PropertiesGroupBox.Location = New System.Drawing.Point(13, 75)
        Me.PropertiesGroupBox.Name = "PropertiesGroupBox"
        Me.PropertiesGroupBox.Size = New System.Drawing.Size(766, 440)
        Me.PropertiesGroupBox.TabIndex = 6
        Me.PropertiesGroupBox.TabStop = False
        Me.PropertiesGroupBox.Text = "Propriedades"
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.BackColor = System.Drawing.Color.White
        Me.DeleteButton.Image = CType(resources.GetObject("DeleteButton.Image"), System.Drawing.Image)
        Me.DeleteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DeleteButton.Location = New System.Drawing.Point(662, 409)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(88, 31)
        Me.DeleteButton.TabIndex = 9
        Me.DeleteButton.Text = "DELETAR"
        Me.DeleteButton.UseVisualStyleBackColor = False
        '
        'AddNewButton
        '
        Me.AddNewButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddNewButton.BackColor = System.Drawing.Color.White
        Me.AddNewButton.Image = CType(resources.GetObject("AddNewButton.Image"), System.Drawing.Image)
        Me.AddNewButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddNewButton.Location = New System.Drawing.Point(567, 409)
        Me.AddNewButton.Name = "AddNewButton"
        Me.AddNewButton.Size = New System.Drawing.Size(88, 31)
        Me.AddNewButton.TabIndex = 8
        Me.AddNewButton.Text = "NOVO"
        Me.AddNewButton.UseVisualStyleBackColor = False
        '
        'PropertiesDataGridView
        '
        Me.PropertiesDataGridView.AllowUserToAddRows = False
        Me.PropertiesDataGridView.AllowUserToDeleteRows = False
        Me.PropertiesDataGridView.AllowUserToResizeRows = False
        Me.PropertiesDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PropertiesDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PropertiesDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.PropertiesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PropertiesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NameDataGridViewTextBoxColumn, Me.DataTypeDataGridViewComboBoxColumn, Me.IsReadOnlyDataGridViewCheckBoxColumn, Me.IsWriteOnlyDataGridViewCheckBoxColumn, Me.IsArrayDataGridViewCheckBoxColumn, Me.IsListDataGridViewCheckBoxColumn})
        Me.PropertiesDataGridView.DataSource = Me.MemberVariableBindingSource
        Me.PropertiesDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.PropertiesDataGridView.Location = New System.Drawing.Point(15, 19)
        Me.PropertiesDataGridView.MultiSelect = False
        Me.PropertiesDataGridView.Name = "PropertiesDataGridView"
        Me.PropertiesDataGridView.Size = New System.Drawing.Size(735, 384)
        Me.PropertiesDataGridView.TabIndex = 7
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Nome"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        Me.NameDataGridViewTextBoxColumn.Width = 170
        '
        'DataTypeDataGridViewComboBoxColumn
        '
        Me.DataTypeDataGridViewComboBoxColumn.DataPropertyName = "DataType"
        Me.DataTypeDataGridViewComboBoxColumn.HeaderText = "Tipo de Dados"
        Me.DataTypeDataGridViewComboBoxColumn.Name = "DataTypeDataGridViewComboBoxColumn"
        Me.DataTypeDataGridViewComboBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataTypeDataGridViewComboBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataTypeDataGridViewComboBoxColumn.Width = 170
        '
        'IsReadOnlyDataGridViewCheckBoxColumn
        '
        Me.IsReadOnlyDataGridViewCheckBoxColumn.DataPropertyName = "IsReadOnly"
        Me.IsReadOnlyDataGridViewCheckBoxColumn.HeaderText = "IsReadOnly"
        Me.IsReadOnlyDataGridViewCheckBoxColumn.Name = "IsReadOnlyDataGridViewCheckBoxColumn"
        Me.IsReadOnlyDataGridViewCheckBoxColumn.Width = 66
        '
        'IsWriteOnlyDataGridViewCheckBoxColumn
        '
        Me.IsWriteOnlyDataGridViewCheckBoxColumn.DataPropertyName = "IsWriteOnly"
        Me.IsWriteOnlyDataGridViewCheckBoxColumn.HeaderText = "IsWriteOnly"
        Me.IsWriteOnlyDataGridViewCheckBoxColumn.Name = "IsWriteOnlyDataGridViewCheckBoxColumn"
        Me.IsWriteOnlyDataGridViewCheckBoxColumn.Width = 66
        '
        'IsArrayDataGridViewCheckBoxColumn
        '
        Me.IsArrayDataGridViewCheckBoxColumn.DataPropertyName = "IsArray"
        Me.IsArrayDataGridViewCheckBoxColumn.HeaderText = "IsArray"
        Me.IsArrayDataGridViewCheckBoxColumn.Name = "IsArrayDataGridViewCheckBoxColumn"
        Me.IsArrayDataGridViewCheckBoxColumn.Width = 66
        '
        'IsListDataGridViewCheckBoxColumn
        '
        Me.IsListDataGridViewCheckBoxColumn.DataPropertyName = "IsList"
        Me.IsListDataGridViewCheckBoxColumn.HeaderText = "IsList"
        Me.IsListDataGridViewCheckBoxColumn.Name = "IsListDataGridViewCheckBoxColumn"
        Me.IsListDataGridViewCheckBoxColumn.Width = 66
        '
        'MemberVariableBindingSource
        '
        Me.MemberVariableBindingSource.DataSource = GetType(MemberVariable)
        '
        'OpenFileCheckBox
        '
        Me.OpenFileCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OpenFileCheckBox.AutoSize = True
        Me.OpenFileCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenFileCheckBox.ForeColor = System.Drawing.Color.Red
        Me.OpenFileCheckBox.Location = New System.Drawing.Point(13, 530)
        Me.OpenFileCheckBox.Name = "OpenFileCheckBox"
        Me.OpenFileCheckBox.Size = New System.Drawing.Size(469, 19)
        Me.OpenFileCheckBox.TabIndex = 10
        Me.OpenFileCheckBox.Text = "Abrir o arquvo quando o processo de geração de classe for concluído"
        Me.OpenFileCheckBox.UseVisualStyleBackColor = True
        '
        'PrefixLabel
        '
        Me.PrefixLabel.AutoSize = True
        Me.PrefixLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrefixLabel.Location = New System.Drawing.Point(13, 45)
        Me.PrefixLabel.Name = "PrefixLabel"
        Me.PrefixLabel.Size = New System.Drawing.Size(242, 16)
        Me.PrefixLabel.TabIndex = 2
        Me.PrefixLabel.Text = "Defina o prefixo das variadas privadas "
        '
        'GenerateClassButton
        '
        Me.GenerateClassButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GenerateClassButton.BackColor = System.Drawing.Color.White
        Me.GenerateClassButton.Image = CType(resources.GetObject("GenerateClassButton.Image"), System.Drawing.Image)
        Me.GenerateClassButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GenerateClassButton.Location = New System.Drawing.Point(564, 526)
        Me.GenerateClassButton.Name = "GenerateClassButton"
        Me.GenerateClassButton.Size = New System.Drawing.Size(199, 28)
        Me.GenerateClassButton.TabIndex = 11
        Me.GenerateClassButton.Text = "GERAR CLASSE"
        Me.GenerateClassButton.UseVisualStyleBackColor = False
        '
        'MainForm
        '
        Me.AcceptButton = Me.GenerateClassButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.GenerateClassButton)
        Me.Controls.Add(Me.ClassNameTextBox)
        Me.Controls.Add(Me.PrefixLabel)
        Me.Controls.Add(Me.OpenFileCheckBox)
        Me.Controls.Add(Me.PropertiesGroupBox)
        Me.Controls.Add(Me.PrefixGroupBox)
        Me.Controls.Add(Me.ClassNameLabel)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "MainForm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gerador de Classes VB .NET"
        Me.PrefixGroupBox.ResumeLayout(False)
        Me.PrefixGroupBox.PerformLayout()
        Me.PropertiesGroupBox.ResumeLayout(False)
        CType(Me.PropertiesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemberVariableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ClassNameLabel As System.Windows.Forms.Label
    Friend WithEvents ClassNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrefixGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents _RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents mRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PropertiesGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents AddNewButton As System.Windows.Forms.Button
    Friend WithEvents PropertiesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrefixLabel As System.Windows.Forms.Label
    Friend WithEvents GenerateClassButton As System.Windows.Forms.Button
    Friend WithEvents MemberVariableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataTypeDataGridViewComboBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents IsReadOnlyDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsWriteOnlyDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsArrayDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsListDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
