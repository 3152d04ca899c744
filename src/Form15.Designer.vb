<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form15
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
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Ερώτηση_1Label As System.Windows.Forms.Label
        Dim Απάντηση_1Label As System.Windows.Forms.Label
        Dim Ερώτηση_2Label As System.Windows.Forms.Label
        Dim Απάντηση_2Label As System.Windows.Forms.Label
        Dim Ερώτηση_3Label As System.Windows.Forms.Label
        Dim Απάντηση_3Label As System.Windows.Forms.Label
        Dim Ερώτηση_4Label As System.Windows.Forms.Label
        Dim Απάντηση_4Label As System.Windows.Forms.Label
        Dim Ερώτηση_5Label As System.Windows.Forms.Label
        Dim Απάντηση_5Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form15))
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_συμπλήρωσης_κενούTableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Ερώτηση_1Label = New System.Windows.Forms.Label()
        Απάντηση_1Label = New System.Windows.Forms.Label()
        Ερώτηση_2Label = New System.Windows.Forms.Label()
        Απάντηση_2Label = New System.Windows.Forms.Label()
        Ερώτηση_3Label = New System.Windows.Forms.Label()
        Απάντηση_3Label = New System.Windows.Forms.Label()
        Ερώτηση_4Label = New System.Windows.Forms.Label()
        Απάντηση_4Label = New System.Windows.Forms.Label()
        Ερώτηση_5Label = New System.Windows.Forms.Label()
        Απάντηση_5Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.Navy
        ΕνότηταLabel.Location = New System.Drawing.Point(26, 99)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        ΕνότηταLabel.TabIndex = 3
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.Navy
        ΟμάδαLabel.Location = New System.Drawing.Point(26, 125)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel.TabIndex = 5
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Ερώτηση_1Label
        '
        Ερώτηση_1Label.AutoSize = True
        Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_1Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_1Label.Location = New System.Drawing.Point(26, 183)
        Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Ερώτηση_1Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_1Label.TabIndex = 7
        Ερώτηση_1Label.Text = "Question 1:"
        '
        'Απάντηση_1Label
        '
        Απάντηση_1Label.AutoSize = True
        Απάντηση_1Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_1Label.Location = New System.Drawing.Point(26, 225)
        Απάντηση_1Label.Name = "Απάντηση_1Label"
        Απάντηση_1Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση_1Label.TabIndex = 9
        Απάντηση_1Label.Text = "Answer 1:"
        '
        'Ερώτηση_2Label
        '
        Ερώτηση_2Label.AutoSize = True
        Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_2Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_2Label.Location = New System.Drawing.Point(26, 267)
        Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Ερώτηση_2Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_2Label.TabIndex = 11
        Ερώτηση_2Label.Text = "Question 2:"
        '
        'Απάντηση_2Label
        '
        Απάντηση_2Label.AutoSize = True
        Απάντηση_2Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_2Label.Location = New System.Drawing.Point(26, 309)
        Απάντηση_2Label.Name = "Απάντηση_2Label"
        Απάντηση_2Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση_2Label.TabIndex = 13
        Απάντηση_2Label.Text = "Answer 2:"
        '
        'Ερώτηση_3Label
        '
        Ερώτηση_3Label.AutoSize = True
        Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_3Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_3Label.Location = New System.Drawing.Point(26, 351)
        Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Ερώτηση_3Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_3Label.TabIndex = 15
        Ερώτηση_3Label.Text = "Question 3:"
        '
        'Απάντηση_3Label
        '
        Απάντηση_3Label.AutoSize = True
        Απάντηση_3Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_3Label.Location = New System.Drawing.Point(26, 393)
        Απάντηση_3Label.Name = "Απάντηση_3Label"
        Απάντηση_3Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση_3Label.TabIndex = 17
        Απάντηση_3Label.Text = "Answer 3:"
        '
        'Ερώτηση_4Label
        '
        Ερώτηση_4Label.AutoSize = True
        Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_4Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_4Label.Location = New System.Drawing.Point(26, 435)
        Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Ερώτηση_4Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_4Label.TabIndex = 19
        Ερώτηση_4Label.Text = "Question 4:"
        '
        'Απάντηση_4Label
        '
        Απάντηση_4Label.AutoSize = True
        Απάντηση_4Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_4Label.Location = New System.Drawing.Point(26, 477)
        Απάντηση_4Label.Name = "Απάντηση_4Label"
        Απάντηση_4Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση_4Label.TabIndex = 21
        Απάντηση_4Label.Text = "Answer 4:"
        '
        'Ερώτηση_5Label
        '
        Ερώτηση_5Label.AutoSize = True
        Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_5Label.ForeColor = System.Drawing.Color.Navy
        Ερώτηση_5Label.Location = New System.Drawing.Point(26, 519)
        Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Ερώτηση_5Label.Size = New System.Drawing.Size(85, 16)
        Ερώτηση_5Label.TabIndex = 23
        Ερώτηση_5Label.Text = "Question 5:"
        '
        'Απάντηση_5Label
        '
        Απάντηση_5Label.AutoSize = True
        Απάντηση_5Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_5Label.ForeColor = System.Drawing.Color.Crimson
        Απάντηση_5Label.Location = New System.Drawing.Point(26, 561)
        Απάντηση_5Label.Name = "Απάντηση_5Label"
        Απάντηση_5Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση_5Label.TabIndex = 25
        Απάντηση_5Label.Text = "Answer 5:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ασκήσεις_συμπλήρωσης_κενούBindingSource
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataMember = "Ασκήσεις συμπλήρωσης κενού"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_συμπλήρωσης_κενούBindingNavigator
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.AddNewItem = Nothing
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.BindingSource = Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem})
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Name = "Ασκήσεις_συμπλήρωσης_κενούBindingNavigator"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Size = New System.Drawing.Size(1345, 25)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.TabIndex = 0
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.Text = "BindingNavigator1"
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
        'Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Name = "Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.ForeColor = System.Drawing.Color.Navy
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(129, 96)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(111, 22)
        Me.ΕνότηταTextBox.TabIndex = 4
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.ForeColor = System.Drawing.Color.Navy
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(129, 122)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(111, 22)
        Me.ΟμάδαTextBox.TabIndex = 6
        '
        'Ερώτηση_1TextBox
        '
        Me.Ερώτηση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_1TextBox.Location = New System.Drawing.Point(129, 180)
        Me.Ερώτηση_1TextBox.Multiline = True
        Me.Ερώτηση_1TextBox.Name = "Ερώτηση_1TextBox"
        Me.Ερώτηση_1TextBox.Size = New System.Drawing.Size(1178, 36)
        Me.Ερώτηση_1TextBox.TabIndex = 8
        '
        'Απάντηση_1TextBox
        '
        Me.Απάντηση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 1", True))
        Me.Απάντηση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_1TextBox.Location = New System.Drawing.Point(129, 222)
        Me.Απάντηση_1TextBox.Multiline = True
        Me.Απάντηση_1TextBox.Name = "Απάντηση_1TextBox"
        Me.Απάντηση_1TextBox.Size = New System.Drawing.Size(443, 36)
        Me.Απάντηση_1TextBox.TabIndex = 10
        '
        'Ερώτηση_2TextBox
        '
        Me.Ερώτηση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_2TextBox.Location = New System.Drawing.Point(129, 264)
        Me.Ερώτηση_2TextBox.Multiline = True
        Me.Ερώτηση_2TextBox.Name = "Ερώτηση_2TextBox"
        Me.Ερώτηση_2TextBox.Size = New System.Drawing.Size(1178, 36)
        Me.Ερώτηση_2TextBox.TabIndex = 12
        '
        'Απάντηση_2TextBox
        '
        Me.Απάντηση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 2", True))
        Me.Απάντηση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_2TextBox.Location = New System.Drawing.Point(129, 306)
        Me.Απάντηση_2TextBox.Multiline = True
        Me.Απάντηση_2TextBox.Name = "Απάντηση_2TextBox"
        Me.Απάντηση_2TextBox.Size = New System.Drawing.Size(443, 36)
        Me.Απάντηση_2TextBox.TabIndex = 14
        '
        'Ερώτηση_3TextBox
        '
        Me.Ερώτηση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_3TextBox.Location = New System.Drawing.Point(129, 348)
        Me.Ερώτηση_3TextBox.Multiline = True
        Me.Ερώτηση_3TextBox.Name = "Ερώτηση_3TextBox"
        Me.Ερώτηση_3TextBox.Size = New System.Drawing.Size(1178, 36)
        Me.Ερώτηση_3TextBox.TabIndex = 16
        '
        'Απάντηση_3TextBox
        '
        Me.Απάντηση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 3", True))
        Me.Απάντηση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_3TextBox.Location = New System.Drawing.Point(129, 390)
        Me.Απάντηση_3TextBox.Multiline = True
        Me.Απάντηση_3TextBox.Name = "Απάντηση_3TextBox"
        Me.Απάντηση_3TextBox.Size = New System.Drawing.Size(443, 36)
        Me.Απάντηση_3TextBox.TabIndex = 18
        '
        'Ερώτηση_4TextBox
        '
        Me.Ερώτηση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_4TextBox.Location = New System.Drawing.Point(129, 432)
        Me.Ερώτηση_4TextBox.Multiline = True
        Me.Ερώτηση_4TextBox.Name = "Ερώτηση_4TextBox"
        Me.Ερώτηση_4TextBox.Size = New System.Drawing.Size(1178, 36)
        Me.Ερώτηση_4TextBox.TabIndex = 20
        '
        'Απάντηση_4TextBox
        '
        Me.Απάντηση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 4", True))
        Me.Απάντηση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_4TextBox.Location = New System.Drawing.Point(129, 474)
        Me.Απάντηση_4TextBox.Multiline = True
        Me.Απάντηση_4TextBox.Name = "Απάντηση_4TextBox"
        Me.Απάντηση_4TextBox.Size = New System.Drawing.Size(443, 36)
        Me.Απάντηση_4TextBox.TabIndex = 22
        '
        'Ερώτηση_5TextBox
        '
        Me.Ερώτηση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_5TextBox.ForeColor = System.Drawing.Color.Navy
        Me.Ερώτηση_5TextBox.Location = New System.Drawing.Point(129, 516)
        Me.Ερώτηση_5TextBox.Multiline = True
        Me.Ερώτηση_5TextBox.Name = "Ερώτηση_5TextBox"
        Me.Ερώτηση_5TextBox.Size = New System.Drawing.Size(1178, 36)
        Me.Ερώτηση_5TextBox.TabIndex = 24
        '
        'Απάντηση_5TextBox
        '
        Me.Απάντηση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 5", True))
        Me.Απάντηση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_5TextBox.ForeColor = System.Drawing.Color.Crimson
        Me.Απάντηση_5TextBox.Location = New System.Drawing.Point(129, 558)
        Me.Απάντηση_5TextBox.Multiline = True
        Me.Απάντηση_5TextBox.Name = "Απάντηση_5TextBox"
        Me.Απάντηση_5TextBox.Size = New System.Drawing.Size(443, 36)
        Me.Απάντηση_5TextBox.TabIndex = 26
        '
        'Ασκήσεις_συμπλήρωσης_κενούDataGridView
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.AutoGenerateColumns = False
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.BackgroundColor = System.Drawing.Color.Honeydew
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.AllowUserToAddRows = False
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.DataSource = Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.Location = New System.Drawing.Point(0, 661)
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.Name = "Ασκήσεις_συμπλήρωσης_κενούDataGridView"
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.Size = New System.Drawing.Size(1315, 220)
        Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView.TabIndex = 27
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός άσκησης"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Exercise"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ενότητα"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Course"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Ομάδα"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Chapter"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Ερώτηση 1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Question 1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Απάντηση 1"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Answer 1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ερώτηση 2"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Question 2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Απάντηση 2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Answer 2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ερώτηση 3"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Question 3"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Απάντηση 3"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Answer 3"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Ερώτηση 4"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Question 4"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Απάντηση 4"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Answer 4"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Ερώτηση 5"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Question 5"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Απάντηση 5"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Answer 5"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(129, 613)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 42)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Save New Exercise"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(322, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 42)
        Me.Button1.TabIndex = 43
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(947, 613)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(298, 42)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "Export Table to Excel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1031, 895)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(157, 42)
        Me.Button4.TabIndex = 46
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Form15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Fikia
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(Me.ΕνότηταTextBox)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Me.ΟμάδαTextBox)
        Me.Controls.Add(Ερώτηση_1Label)
        Me.Controls.Add(Me.Ερώτηση_1TextBox)
        Me.Controls.Add(Απάντηση_1Label)
        Me.Controls.Add(Me.Απάντηση_1TextBox)
        Me.Controls.Add(Ερώτηση_2Label)
        Me.Controls.Add(Me.Ερώτηση_2TextBox)
        Me.Controls.Add(Απάντηση_2Label)
        Me.Controls.Add(Me.Απάντηση_2TextBox)
        Me.Controls.Add(Ερώτηση_3Label)
        Me.Controls.Add(Me.Ερώτηση_3TextBox)
        Me.Controls.Add(Απάντηση_3Label)
        Me.Controls.Add(Me.Απάντηση_3TextBox)
        Me.Controls.Add(Ερώτηση_4Label)
        Me.Controls.Add(Me.Ερώτηση_4TextBox)
        Me.Controls.Add(Απάντηση_4Label)
        Me.Controls.Add(Me.Απάντηση_4TextBox)
        Me.Controls.Add(Ερώτηση_5Label)
        Me.Controls.Add(Me.Ερώτηση_5TextBox)
        Me.Controls.Add(Απάντηση_5Label)
        Me.Controls.Add(Me.Απάντηση_5TextBox)
        Me.Controls.Add(Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form15"
        Me.Text = "WORD COMPLETION EXERCISES UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_συμπλήρωσης_κενούTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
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
End Class
