<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form17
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form17))
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Φωτοκουίζ_1TableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Φωτο1PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο2PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο3PictureBox = New System.Windows.Forms.PictureBox()
        Me.Φωτο4PictureBox = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog4 = New System.Windows.Forms.OpenFileDialog()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα1TextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα2TextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα3TextBox = New System.Windows.Forms.TextBox()
        Me.Όνομα4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση5TextBox = New System.Windows.Forms.TextBox()
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Φωτο1Label As System.Windows.Forms.Label
        Dim Φωτο2Label As System.Windows.Forms.Label
        Dim Φωτο3Label As System.Windows.Forms.Label
        Dim Φωτο4Label As System.Windows.Forms.Label
        Dim Όνομα1Label As System.Windows.Forms.Label
        Dim Όνομα2Label As System.Windows.Forms.Label
        Dim Όνομα3Label As System.Windows.Forms.Label
        Dim Όνομα4Label As System.Windows.Forms.Label
        Dim Απάντηση1Label As System.Windows.Forms.Label
        Dim Απάντηση2Label As System.Windows.Forms.Label
        Dim Απάντηση3Label As System.Windows.Forms.Label
        Dim Απάντηση4Label As System.Windows.Forms.Label
        Dim Απάντηση5Label As System.Windows.Forms.Label
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Φωτο1Label = New System.Windows.Forms.Label()
        Φωτο2Label = New System.Windows.Forms.Label()
        Φωτο3Label = New System.Windows.Forms.Label()
        Φωτο4Label = New System.Windows.Forms.Label()
        Όνομα1Label = New System.Windows.Forms.Label()
        Όνομα2Label = New System.Windows.Forms.Label()
        Όνομα3Label = New System.Windows.Forms.Label()
        Όνομα4Label = New System.Windows.Forms.Label()
        Απάντηση1Label = New System.Windows.Forms.Label()
        Απάντηση2Label = New System.Windows.Forms.Label()
        Απάντηση3Label = New System.Windows.Forms.Label()
        Απάντηση4Label = New System.Windows.Forms.Label()
        Απάντηση5Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο1PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο2PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο3PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτο4PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.DarkRed
        ΕνότηταLabel.Location = New System.Drawing.Point(22, 49)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        ΕνότηταLabel.TabIndex = 4
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.DarkRed
        ΟμάδαLabel.Location = New System.Drawing.Point(22, 72)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel.TabIndex = 6
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Φωτο1Label
        '
        Φωτο1Label.AutoSize = True
        Φωτο1Label.BackColor = System.Drawing.Color.Transparent
        Φωτο1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο1Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο1Label.Location = New System.Drawing.Point(20, 138)
        Φωτο1Label.Name = "Φωτο1Label"
        Φωτο1Label.Size = New System.Drawing.Size(64, 16)
        Φωτο1Label.TabIndex = 8
        Φωτο1Label.Text = "Photo 1:"
        '
        'Φωτο2Label
        '
        Φωτο2Label.AutoSize = True
        Φωτο2Label.BackColor = System.Drawing.Color.Transparent
        Φωτο2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο2Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο2Label.Location = New System.Drawing.Point(20, 454)
        Φωτο2Label.Name = "Φωτο2Label"
        Φωτο2Label.Size = New System.Drawing.Size(64, 16)
        Φωτο2Label.TabIndex = 10
        Φωτο2Label.Text = "Photo 2:"
        '
        'Φωτο3Label
        '
        Φωτο3Label.AutoSize = True
        Φωτο3Label.BackColor = System.Drawing.Color.Transparent
        Φωτο3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο3Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο3Label.Location = New System.Drawing.Point(448, 138)
        Φωτο3Label.Name = "Φωτο3Label"
        Φωτο3Label.Size = New System.Drawing.Size(64, 16)
        Φωτο3Label.TabIndex = 12
        Φωτο3Label.Text = "Photo 3:"
        '
        'Φωτο4Label
        '
        Φωτο4Label.AutoSize = True
        Φωτο4Label.BackColor = System.Drawing.Color.Transparent
        Φωτο4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτο4Label.ForeColor = System.Drawing.Color.DarkRed
        Φωτο4Label.Location = New System.Drawing.Point(448, 454)
        Φωτο4Label.Name = "Φωτο4Label"
        Φωτο4Label.Size = New System.Drawing.Size(64, 16)
        Φωτο4Label.TabIndex = 14
        Φωτο4Label.Text = "Photo 4:"
        '
        'Όνομα1Label
        '
        Όνομα1Label.AutoSize = True
        Όνομα1Label.BackColor = System.Drawing.Color.Transparent
        Όνομα1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα1Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα1Label.Location = New System.Drawing.Point(24, 387)
        Όνομα1Label.Name = "Όνομα1Label"
        Όνομα1Label.Size = New System.Drawing.Size(55, 16)
        Όνομα1Label.TabIndex = 16
        Όνομα1Label.Text = "Title 1:"
        '
        'Όνομα2Label
        '
        Όνομα2Label.AutoSize = True
        Όνομα2Label.BackColor = System.Drawing.Color.Transparent
        Όνομα2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα2Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα2Label.Location = New System.Drawing.Point(24, 704)
        Όνομα2Label.Name = "Όνομα2Label"
        Όνομα2Label.Size = New System.Drawing.Size(55, 16)
        Όνομα2Label.TabIndex = 18
        Όνομα2Label.Text = "Title 2:"
        '
        'Όνομα3Label
        '
        Όνομα3Label.AutoSize = True
        Όνομα3Label.BackColor = System.Drawing.Color.Transparent
        Όνομα3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα3Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα3Label.Location = New System.Drawing.Point(451, 387)
        Όνομα3Label.Name = "Όνομα3Label"
        Όνομα3Label.Size = New System.Drawing.Size(55, 16)
        Όνομα3Label.TabIndex = 20
        Όνομα3Label.Text = "Title 3:"
        '
        'Όνομα4Label
        '
        Όνομα4Label.AutoSize = True
        Όνομα4Label.BackColor = System.Drawing.Color.Transparent
        Όνομα4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα4Label.ForeColor = System.Drawing.Color.DarkRed
        Όνομα4Label.Location = New System.Drawing.Point(451, 705)
        Όνομα4Label.Name = "Όνομα4Label"
        Όνομα4Label.Size = New System.Drawing.Size(55, 16)
        Όνομα4Label.TabIndex = 22
        Όνομα4Label.Text = "Title 4:"
        '
        'Απάντηση1Label
        '
        Απάντηση1Label.AutoSize = True
        Απάντηση1Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση1Label.ForeColor = System.Drawing.Color.DarkRed
        Απάντηση1Label.Location = New System.Drawing.Point(843, 327)
        Απάντηση1Label.Name = "Απάντηση1Label"
        Απάντηση1Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση1Label.TabIndex = 32
        Απάντηση1Label.Text = "Answer 1:"
        '
        'Απάντηση2Label
        '
        Απάντηση2Label.AutoSize = True
        Απάντηση2Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση2Label.ForeColor = System.Drawing.Color.DarkRed
        Απάντηση2Label.Location = New System.Drawing.Point(843, 377)
        Απάντηση2Label.Name = "Απάντηση2Label"
        Απάντηση2Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση2Label.TabIndex = 34
        Απάντηση2Label.Text = "Answer 2:"
        '
        'Απάντηση3Label
        '
        Απάντηση3Label.AutoSize = True
        Απάντηση3Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση3Label.ForeColor = System.Drawing.Color.DarkRed
        Απάντηση3Label.Location = New System.Drawing.Point(843, 427)
        Απάντηση3Label.Name = "Απάντηση3Label"
        Απάντηση3Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση3Label.TabIndex = 36
        Απάντηση3Label.Text = "Answer 3:"
        '
        'Απάντηση4Label
        '
        Απάντηση4Label.AutoSize = True
        Απάντηση4Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση4Label.ForeColor = System.Drawing.Color.DarkRed
        Απάντηση4Label.Location = New System.Drawing.Point(843, 477)
        Απάντηση4Label.Name = "Απάντηση4Label"
        Απάντηση4Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση4Label.TabIndex = 38
        Απάντηση4Label.Text = "Answer 4:"
        '
        'Απάντηση5Label
        '
        Απάντηση5Label.AutoSize = True
        Απάντηση5Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση5Label.ForeColor = System.Drawing.Color.DarkRed
        Απάντηση5Label.Location = New System.Drawing.Point(843, 527)
        Απάντηση5Label.Name = "Απάντηση5Label"
        Απάντηση5Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση5Label.TabIndex = 40
        Απάντηση5Label.Text = "Answer 5:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ασκήσεις_Φωτοκουίζ_1BindingSource
        '
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.DataMember = "Ασκήσεις Φωτοκουίζ 1"
        Me.Ασκήσεις_Φωτοκουίζ_1BindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Ασκήσεις_Φωτοκουίζ_1TableAdapter
        '
        Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Me.Ασκήσεις_Φωτοκουίζ_1TableAdapter
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_Φωτοκουίζ_1BindingNavigator
        '
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.AddNewItem = Nothing
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.BindingSource = Me.Ασκήσεις_Φωτοκουίζ_1BindingSource
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem})
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Name = "Ασκήσεις_Φωτοκουίζ_1BindingNavigator"
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Size = New System.Drawing.Size(1345, 25)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.TabIndex = 0
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(32, 23)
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
        'Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem
        '
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Name = "Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem"
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Ασκήσεις_Φωτοκουίζ_1DataGridView
        '
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.AutoGenerateColumns = False
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.BackgroundColor = System.Drawing.Color.Linen
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewImageColumn1, Me.DataGridViewImageColumn2, Me.DataGridViewImageColumn3, Me.DataGridViewImageColumn4, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.AllowUserToAddRows = False
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.DataSource = Me.Ασκήσεις_Φωτοκουίζ_1BindingSource
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.DefaultCellStyle = DataGridViewCellStyle22
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.Location = New System.Drawing.Point(12, 783)
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.Name = "Ασκήσεις_Φωτοκουίζ_1DataGridView"
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.RowTemplate.DividerHeight = 2
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.RowTemplate.Height = 30
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.Size = New System.Drawing.Size(1299, 330)
        Me.Ασκήσεις_Φωτοκουίζ_1DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Exercise"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 86
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ενότητα"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Course"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 65
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Ομάδα"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Chapter"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 69
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Φωτο1"
        Me.DataGridViewImageColumn1.HeaderText = "Photo 1"
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 50
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "Φωτο2"
        Me.DataGridViewImageColumn2.HeaderText = "Photo 2"
        Me.DataGridViewImageColumn2.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 50
        '
        'DataGridViewImageColumn3
        '
        Me.DataGridViewImageColumn3.DataPropertyName = "Φωτο3"
        Me.DataGridViewImageColumn3.HeaderText = "Photo 3"
        Me.DataGridViewImageColumn3.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn3.Name = "DataGridViewImageColumn3"
        Me.DataGridViewImageColumn3.Width = 50
        '
        'DataGridViewImageColumn4
        '
        Me.DataGridViewImageColumn4.DataPropertyName = "Φωτο4"
        Me.DataGridViewImageColumn4.HeaderText = "Photo 4"
        Me.DataGridViewImageColumn4.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn4.Name = "DataGridViewImageColumn4"
        Me.DataGridViewImageColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Όνομα1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Title 1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 61
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Όνομα2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Title 2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 61
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Όνομα3"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Title 3"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 61
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Όνομα4"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Title 4"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 61
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Κενό1"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Empty field 1"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 92
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Κενό2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Empty field 2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 92
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Κενό3"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Empty field 3"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 92
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Κενό4"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Empty field 4"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 92
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Απάντηση1"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Answer 1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 76
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Απάντηση2"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Answer 2"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 76
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Απάντηση3"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Answer 3"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 76
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Απάντηση4"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Answer 4"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 76
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Απάντηση5"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Answer 5"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 76
        '
        'Φωτο1PictureBox
        '
        Me.Φωτο1PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο1PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτο1PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο1", True)
        Me.Φωτο1PictureBox.Location = New System.Drawing.Point(20, 162)
        Me.Φωτο1PictureBox.Name = "Φωτο1PictureBox"
        Me.Φωτο1PictureBox.Size = New System.Drawing.Size(350, 223)
        Me.Φωτο1PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο1PictureBox.TabIndex = 9
        Me.Φωτο1PictureBox.TabStop = False
        '
        'Φωτο2PictureBox
        '
        Me.Φωτο2PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο2PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτο2PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο2", True)
        Me.Φωτο2PictureBox.Location = New System.Drawing.Point(20, 478)
        Me.Φωτο2PictureBox.Name = "Φωτο2PictureBox"
        Me.Φωτο2PictureBox.Size = New System.Drawing.Size(350, 223)
        Me.Φωτο2PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο2PictureBox.TabIndex = 11
        Me.Φωτο2PictureBox.TabStop = False
        '
        'Φωτο3PictureBox
        '
        Me.Φωτο3PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο3PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτο3PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο3", True)
        Me.Φωτο3PictureBox.Location = New System.Drawing.Point(448, 162)
        Me.Φωτο3PictureBox.Name = "Φωτο3PictureBox"
        Me.Φωτο3PictureBox.Size = New System.Drawing.Size(350, 223)
        Me.Φωτο3PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο3PictureBox.TabIndex = 13
        Me.Φωτο3PictureBox.TabStop = False
        '
        'Φωτο4PictureBox
        '
        Me.Φωτο4PictureBox.BackColor = System.Drawing.Color.Gainsboro
        Me.Φωτο4PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Φωτο4PictureBox.DataBindings.Add("Image", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Φωτο4", True)
        Me.Φωτο4PictureBox.Location = New System.Drawing.Point(448, 478)
        Me.Φωτο4PictureBox.Name = "Φωτο4PictureBox"
        Me.Φωτο4PictureBox.Size = New System.Drawing.Size(350, 223)
        Me.Φωτο4PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Φωτο4PictureBox.TabIndex = 15
        Me.Φωτο4PictureBox.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(107, 127)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(198, 29)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Enter Image"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(107, 443)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(198, 29)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Enter Image"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(535, 127)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(198, 29)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Enter Image"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(535, 443)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(198, 29)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Enter Image"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(1090, 1144)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(167, 33)
        Me.Button5.TabIndex = 46
        Me.Button5.Text = "Exit"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(950, 278)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 20)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Insert the answers in random order:"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(308, 47)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(264, 41)
        Me.Button6.TabIndex = 48
        Me.Button6.Text = "Insert New Exercise"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(993, 640)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(264, 41)
        Me.Button7.TabIndex = 49
        Me.Button7.Text = "Save Exercise"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.FileName = "OpenFileDialog3"
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.FileName = "OpenFileDialog4"
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(101, 47)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ΕνότηταTextBox.TabIndex = 51
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(101, 71)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ΟμάδαTextBox.TabIndex = 52
        '
        'Όνομα1TextBox
        '
        Me.Όνομα1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα1", True))
        Me.Όνομα1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα1TextBox.Location = New System.Drawing.Point(89, 385)
        Me.Όνομα1TextBox.Multiline = True
        Me.Όνομα1TextBox.Name = "Όνομα1TextBox"
        Me.Όνομα1TextBox.Size = New System.Drawing.Size(276, 39)
        Me.Όνομα1TextBox.TabIndex = 53
        '
        'Όνομα2TextBox
        '
        Me.Όνομα2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα2", True))
        Me.Όνομα2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα2TextBox.Location = New System.Drawing.Point(89, 702)
        Me.Όνομα2TextBox.Multiline = True
        Me.Όνομα2TextBox.Name = "Όνομα2TextBox"
        Me.Όνομα2TextBox.Size = New System.Drawing.Size(276, 39)
        Me.Όνομα2TextBox.TabIndex = 54
        '
        'Όνομα3TextBox
        '
        Me.Όνομα3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα3", True))
        Me.Όνομα3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα3TextBox.Location = New System.Drawing.Point(512, 385)
        Me.Όνομα3TextBox.Multiline = True
        Me.Όνομα3TextBox.Name = "Όνομα3TextBox"
        Me.Όνομα3TextBox.Size = New System.Drawing.Size(276, 39)
        Me.Όνομα3TextBox.TabIndex = 55
        '
        'Όνομα4TextBox
        '
        Me.Όνομα4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Όνομα4", True))
        Me.Όνομα4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα4TextBox.Location = New System.Drawing.Point(512, 704)
        Me.Όνομα4TextBox.Multiline = True
        Me.Όνομα4TextBox.Name = "Όνομα4TextBox"
        Me.Όνομα4TextBox.Size = New System.Drawing.Size(276, 39)
        Me.Όνομα4TextBox.TabIndex = 56
        '
        'Απάντηση1TextBox
        '
        Me.Απάντηση1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση1", True))
        Me.Απάντηση1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1TextBox.Location = New System.Drawing.Point(939, 327)
        Me.Απάντηση1TextBox.Multiline = True
        Me.Απάντηση1TextBox.Name = "Απάντηση1TextBox"
        Me.Απάντηση1TextBox.Size = New System.Drawing.Size(354, 39)
        Me.Απάντηση1TextBox.TabIndex = 57
        '
        'Απάντηση2TextBox
        '
        Me.Απάντηση2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση2", True))
        Me.Απάντηση2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2TextBox.Location = New System.Drawing.Point(939, 377)
        Me.Απάντηση2TextBox.Multiline = True
        Me.Απάντηση2TextBox.Name = "Απάντηση2TextBox"
        Me.Απάντηση2TextBox.Size = New System.Drawing.Size(354, 39)
        Me.Απάντηση2TextBox.TabIndex = 58
        '
        'Απάντηση3TextBox
        '
        Me.Απάντηση3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση3", True))
        Me.Απάντηση3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3TextBox.Location = New System.Drawing.Point(939, 427)
        Me.Απάντηση3TextBox.Multiline = True
        Me.Απάντηση3TextBox.Name = "Απάντηση3TextBox"
        Me.Απάντηση3TextBox.Size = New System.Drawing.Size(354, 39)
        Me.Απάντηση3TextBox.TabIndex = 59
        '
        'Απάντηση4TextBox
        '
        Me.Απάντηση4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση4", True))
        Me.Απάντηση4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4TextBox.Location = New System.Drawing.Point(939, 477)
        Me.Απάντηση4TextBox.Multiline = True
        Me.Απάντηση4TextBox.Name = "Απάντηση4TextBox"
        Me.Απάντηση4TextBox.Size = New System.Drawing.Size(354, 39)
        Me.Απάντηση4TextBox.TabIndex = 60
        '
        'Απάντηση5TextBox
        '
        Me.Απάντηση5TextBox.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, "Απάντηση5", True))
        Me.Απάντηση5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5TextBox.Location = New System.Drawing.Point(939, 527)
        Me.Απάντηση5TextBox.Multiline = True
        Me.Απάντηση5TextBox.Name = "Απάντηση5TextBox"
        Me.Απάντηση5TextBox.Size = New System.Drawing.Size(354, 39)
        Me.Απάντηση5TextBox.TabIndex = 61
        '
        'Form17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Rose
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Απάντηση5TextBox)
        Me.Controls.Add(Me.Απάντηση4TextBox)
        Me.Controls.Add(Me.Απάντηση3TextBox)
        Me.Controls.Add(Me.Απάντηση2TextBox)
        Me.Controls.Add(Me.Απάντηση1TextBox)
        Me.Controls.Add(Me.Όνομα4TextBox)
        Me.Controls.Add(Me.Όνομα3TextBox)
        Me.Controls.Add(Me.Όνομα2TextBox)
        Me.Controls.Add(Me.Όνομα1TextBox)
        Me.Controls.Add(Me.ΟμάδαTextBox)
        Me.Controls.Add(Me.ΕνότηταTextBox)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Φωτο1Label)
        Me.Controls.Add(Me.Φωτο1PictureBox)
        Me.Controls.Add(Φωτο2Label)
        Me.Controls.Add(Me.Φωτο2PictureBox)
        Me.Controls.Add(Φωτο3Label)
        Me.Controls.Add(Me.Φωτο3PictureBox)
        Me.Controls.Add(Φωτο4Label)
        Me.Controls.Add(Me.Φωτο4PictureBox)
        Me.Controls.Add(Όνομα1Label)
        Me.Controls.Add(Όνομα2Label)
        Me.Controls.Add(Όνομα3Label)
        Me.Controls.Add(Όνομα4Label)
        Me.Controls.Add(Απάντηση1Label)
        Me.Controls.Add(Απάντηση2Label)
        Me.Controls.Add(Απάντηση3Label)
        Me.Controls.Add(Απάντηση4Label)
        Me.Controls.Add(Απάντηση5Label)
        Me.Controls.Add(Me.Ασκήσεις_Φωτοκουίζ_1DataGridView)
        Me.Controls.Add(Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form17"
        Me.Text = "PHOTOQUIZ 1 UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_Φωτοκουίζ_1BindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_Φωτοκουίζ_1DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο1PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο2PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο3PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτο4PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1TableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_Φωτοκουίζ_1TableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Ασκήσεις_Φωτοκουίζ_1DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Φωτο1PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο2PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο3PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Φωτο4PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog4 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Όνομα1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Όνομα2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Όνομα3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Όνομα4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
