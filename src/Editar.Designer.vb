<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Editar))
        Dim LocalizaçãoLabel As System.Windows.Forms.Label
        Dim FunçãoLabel As System.Windows.Forms.Label
        Me.FunçãoTextBox = New System.Windows.Forms.TextBox()
        Me.PontosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ATLASDataSet = New ATLAS.ATLASDataSet()
        Me.LocalizaçãoTextBox = New System.Windows.Forms.TextBox()
        Me.NomeChinesTextBox = New System.Windows.Forms.TextBox()
        Me.PontoTextBox = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FiguraPontoPictureBox = New System.Windows.Forms.PictureBox()
        Me.PontosTableAdapter = New ATLAS.ATLASDataSetTableAdapters.PontosTableAdapter()
        Me.TableAdapterManager = New ATLAS.ATLASDataSetTableAdapters.TableAdapterManager()
        Me.PontosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.PontosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.PontosDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        LocalizaçãoLabel = New System.Windows.Forms.Label()
        FunçãoLabel = New System.Windows.Forms.Label()
        CType(Me.PontosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ATLASDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.FiguraPontoPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PontosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PontosBindingNavigator.SuspendLayout()
        CType(Me.PontosDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LocalizaçãoLabel
        '
        LocalizaçãoLabel.AutoSize = True
        LocalizaçãoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LocalizaçãoLabel.Location = New System.Drawing.Point(536, 284)
        LocalizaçãoLabel.Name = "LocalizaçãoLabel"
        LocalizaçãoLabel.Size = New System.Drawing.Size(120, 24)
        LocalizaçãoLabel.TabIndex = 19
        LocalizaçãoLabel.Text = "Localização"
        '
        'FunçãoLabel
        '
        FunçãoLabel.AutoSize = True
        FunçãoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FunçãoLabel.Location = New System.Drawing.Point(536, 174)
        FunçãoLabel.Name = "FunçãoLabel"
        FunçãoLabel.Size = New System.Drawing.Size(81, 24)
        FunçãoLabel.TabIndex = 20
        FunçãoLabel.Text = "Função"
        '
        'FunçãoTextBox
        '
        Me.FunçãoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FunçãoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "Função", True))
        Me.FunçãoTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FunçãoTextBox.Location = New System.Drawing.Point(540, 200)
        Me.FunçãoTextBox.Multiline = True
        Me.FunçãoTextBox.Name = "FunçãoTextBox"
        Me.FunçãoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FunçãoTextBox.Size = New System.Drawing.Size(352, 72)
        Me.FunçãoTextBox.TabIndex = 17
        '
        'PontosBindingSource
        '
        Me.PontosBindingSource.DataMember = "Pontos"
        Me.PontosBindingSource.DataSource = Me.ATLASDataSet
        '
        'ATLASDataSet
        '
        Me.ATLASDataSet.DataSetName = "ATLASDataSet"
        Me.ATLASDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LocalizaçãoTextBox
        '
        Me.LocalizaçãoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LocalizaçãoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "Localização", True))
        Me.LocalizaçãoTextBox.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalizaçãoTextBox.Location = New System.Drawing.Point(540, 310)
        Me.LocalizaçãoTextBox.Multiline = True
        Me.LocalizaçãoTextBox.Name = "LocalizaçãoTextBox"
        Me.LocalizaçãoTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.LocalizaçãoTextBox.Size = New System.Drawing.Size(352, 72)
        Me.LocalizaçãoTextBox.TabIndex = 15
        '
        'NomeChinesTextBox
        '
        Me.NomeChinesTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NomeChinesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "NomeChines", True))
        Me.NomeChinesTextBox.Font = New System.Drawing.Font("Century Gothic", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomeChinesTextBox.Location = New System.Drawing.Point(167, 100)
        Me.NomeChinesTextBox.Name = "NomeChinesTextBox"
        Me.NomeChinesTextBox.Size = New System.Drawing.Size(360, 50)
        Me.NomeChinesTextBox.TabIndex = 13
        Me.NomeChinesTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PontoTextBox
        '
        Me.PontoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PontoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PontosBindingSource, "Ponto", True))
        Me.PontoTextBox.Font = New System.Drawing.Font("Century Gothic", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PontoTextBox.Location = New System.Drawing.Point(20, 100)
        Me.PontoTextBox.Name = "PontoTextBox"
        Me.PontoTextBox.ReadOnly = True
        Me.PontoTextBox.Size = New System.Drawing.Size(133, 50)
        Me.PontoTextBox.TabIndex = 12
        Me.PontoTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.FiguraPontoPictureBox)
        Me.Panel1.Location = New System.Drawing.Point(167, 161)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 284)
        Me.Panel1.TabIndex = 11
        '
        'FiguraPontoPictureBox
        '
        Me.FiguraPontoPictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FiguraPontoPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PontosBindingSource, "FiguraPonto", True))
        Me.FiguraPontoPictureBox.Location = New System.Drawing.Point(3, 3)
        Me.FiguraPontoPictureBox.Name = "FiguraPontoPictureBox"
        Me.FiguraPontoPictureBox.Size = New System.Drawing.Size(332, 380)
        Me.FiguraPontoPictureBox.TabIndex = 1
        Me.FiguraPontoPictureBox.TabStop = False
        '
        'PontosTableAdapter
        '
        Me.PontosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BuscaTableAdapter = Nothing
        Me.TableAdapterManager.MeridianoGERALTableAdapter = Nothing
        Me.TableAdapterManager.PontosTableAdapter = Me.PontosTableAdapter
        Me.TableAdapterManager.UpdateOrder = ATLAS.ATLASDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PontosBindingNavigator
        '
        Me.PontosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PontosBindingNavigator.BindingSource = Me.PontosBindingSource
        Me.PontosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PontosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PontosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PontosBindingNavigatorSaveItem})
        Me.PontosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PontosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PontosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PontosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PontosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PontosBindingNavigator.Name = "PontosBindingNavigator"
        Me.PontosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PontosBindingNavigator.Size = New System.Drawing.Size(938, 25)
        Me.PontosBindingNavigator.TabIndex = 18
        Me.PontosBindingNavigator.Text = "BindingNavigator1"
        Me.PontosBindingNavigator.Visible = False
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
        'PontosBindingNavigatorSaveItem
        '
        Me.PontosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PontosBindingNavigatorSaveItem.Image = CType(resources.GetObject("PontosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PontosBindingNavigatorSaveItem.Name = "PontosBindingNavigatorSaveItem"
        Me.PontosBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PontosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'PontosDataGridView
        '
        Me.PontosDataGridView.AllowUserToAddRows = False
        Me.PontosDataGridView.AllowUserToDeleteRows = False
        Me.PontosDataGridView.AutoGenerateColumns = False
        Me.PontosDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PontosDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2})
        Me.PontosDataGridView.DataSource = Me.PontosBindingSource
        Me.PontosDataGridView.Location = New System.Drawing.Point(-19, 190)
        Me.PontosDataGridView.Name = "PontosDataGridView"
        Me.PontosDataGridView.ReadOnly = True
        Me.PontosDataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.PontosDataGridView.Size = New System.Drawing.Size(172, 258)
        Me.PontosDataGridView.TabIndex = 18
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ponto"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Ponto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(586, 408)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 37)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Salvar"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(737, 408)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 37)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Sair"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(537, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(355, 69)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Atenção!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Antes de editar e salvar, confira os dados." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Você estará " & _
            "alterando o conteúdo do banco de dados." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Na dúvida, não utilize esta área. "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 48.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(3, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(248, 79)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "EDITOR"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(860, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 31)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "?"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(-28, 190)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(50, 258)
        Me.Panel2.TabIndex = 26
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(97, 156)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(56, 31)
        Me.TextBox1.TabIndex = 27
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(20, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 31)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "BUSCAR"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Editar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 474)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(FunçãoLabel)
        Me.Controls.Add(LocalizaçãoLabel)
        Me.Controls.Add(Me.PontosDataGridView)
        Me.Controls.Add(Me.PontosBindingNavigator)
        Me.Controls.Add(Me.FunçãoTextBox)
        Me.Controls.Add(Me.LocalizaçãoTextBox)
        Me.Controls.Add(Me.NomeChinesTextBox)
        Me.Controls.Add(Me.PontoTextBox)
        Me.Controls.Add(Me.Panel1)
        Me.Location = New System.Drawing.Point(0, 170)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Editar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Editar"
        Me.TopMost = True
        CType(Me.PontosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ATLASDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.FiguraPontoPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PontosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PontosBindingNavigator.ResumeLayout(False)
        Me.PontosBindingNavigator.PerformLayout()
        CType(Me.PontosDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FunçãoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalizaçãoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NomeChinesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PontoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FiguraPontoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ATLASDataSet As ATLAS.ATLASDataSet
    Friend WithEvents PontosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PontosTableAdapter As ATLAS.ATLASDataSetTableAdapters.PontosTableAdapter
    Friend WithEvents TableAdapterManager As ATLAS.ATLASDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PontosBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PontosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PontosDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
