<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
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
        Dim Κωδικός_εξέτασηςLabel As System.Windows.Forms.Label
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel As System.Windows.Forms.Label
        Dim Σωστό_ΛάθοςLabel As System.Windows.Forms.Label
        Dim ΑντιστοίχησηLabel As System.Windows.Forms.Label
        Dim Επιλογή_σωστούLabel As System.Windows.Forms.Label
        Dim Συμπλήρωση_κενούLabel As System.Windows.Forms.Label
        Dim Προφορική_εξέτασηLabel As System.Windows.Forms.Label
        Dim Γραπτό_διαγώνισμαLabel As System.Windows.Forms.Label
        Dim Γραπτό_τέστLabel As System.Windows.Forms.Label
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Φωτοκουίζ_1Label As System.Windows.Forms.Label
        Dim Φωτοκουίζ_2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Εισαγωγή_εξέτασηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Κωδικός_εξέτασηςTextBox = New System.Windows.Forms.TextBox()
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Σωστό_ΛάθοςTextBox = New System.Windows.Forms.TextBox()
        Me.ΑντιστοίχησηTextBox = New System.Windows.Forms.TextBox()
        Me.Επιλογή_σωστούTextBox = New System.Windows.Forms.TextBox()
        Me.Συμπλήρωση_κενούTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Προφορική_εξέτασηTextBox = New System.Windows.Forms.TextBox()
        Me.Γραπτό_διαγώνισμαTextBox = New System.Windows.Forms.TextBox()
        Me.Γραπτό_τέστTextBox = New System.Windows.Forms.TextBox()
        Me.Εισαγωγή_εξέτασηςDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ενότητα = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ομάδα = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Φωτοκουίζ_1TextBox = New System.Windows.Forms.TextBox()
        Me.Φωτοκουίζ_2TextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Κωδικός_εξέτασηςLabel = New System.Windows.Forms.Label()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        Σωστό_ΛάθοςLabel = New System.Windows.Forms.Label()
        ΑντιστοίχησηLabel = New System.Windows.Forms.Label()
        Επιλογή_σωστούLabel = New System.Windows.Forms.Label()
        Συμπλήρωση_κενούLabel = New System.Windows.Forms.Label()
        Προφορική_εξέτασηLabel = New System.Windows.Forms.Label()
        Γραπτό_διαγώνισμαLabel = New System.Windows.Forms.Label()
        Γραπτό_τέστLabel = New System.Windows.Forms.Label()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Φωτοκουίζ_1Label = New System.Windows.Forms.Label()
        Φωτοκουίζ_2Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        CType(Me.Εισαγωγή_εξέτασηςDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Κωδικός_εξέτασηςLabel
        '
        Κωδικός_εξέτασηςLabel.AutoSize = True
        Κωδικός_εξέτασηςLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_εξέτασηςLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_εξέτασηςLabel.ForeColor = System.Drawing.Color.Red
        Κωδικός_εξέτασηςLabel.Location = New System.Drawing.Point(48, 133)
        Κωδικός_εξέτασηςLabel.Name = "Κωδικός_εξέτασηςLabel"
        Κωδικός_εξέτασηςLabel.Size = New System.Drawing.Size(107, 15)
        Κωδικός_εξέτασηςLabel.TabIndex = 1
        Κωδικός_εξέτασηςLabel.Text = "ID Exam (Auto):"
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_μαθητήLabel.ForeColor = System.Drawing.Color.Red
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(48, 159)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(78, 15)
        Κωδικός_μαθητήLabel.TabIndex = 3
        Κωδικός_μαθητήLabel.Text = "ID Student:"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel.ForeColor = System.Drawing.Color.Red
        ΕπώνυμοLabel.Location = New System.Drawing.Point(48, 185)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(69, 15)
        ΕπώνυμοLabel.TabIndex = 5
        ΕπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.Red
        ΌνομαLabel.Location = New System.Drawing.Point(48, 211)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(49, 15)
        ΌνομαLabel.TabIndex = 7
        ΌνομαLabel.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel.AutoSize = True
        ΗμερομηνίαLabel.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΗμερομηνίαLabel.ForeColor = System.Drawing.Color.Red
        ΗμερομηνίαLabel.Location = New System.Drawing.Point(48, 237)
        ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel.Size = New System.Drawing.Size(41, 15)
        ΗμερομηνίαLabel.TabIndex = 9
        ΗμερομηνίαLabel.Text = "Date:"
        '
        'Σωστό_ΛάθοςLabel
        '
        Σωστό_ΛάθοςLabel.AutoSize = True
        Σωστό_ΛάθοςLabel.BackColor = System.Drawing.Color.Transparent
        Σωστό_ΛάθοςLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Σωστό_ΛάθοςLabel.ForeColor = System.Drawing.Color.Red
        Σωστό_ΛάθοςLabel.Location = New System.Drawing.Point(48, 367)
        Σωστό_ΛάθοςLabel.Name = "Σωστό_ΛάθοςLabel"
        Σωστό_ΛάθοςLabel.Size = New System.Drawing.Size(80, 15)
        Σωστό_ΛάθοςLabel.TabIndex = 11
        Σωστό_ΛάθοςLabel.Text = "True-False:"
        '
        'ΑντιστοίχησηLabel
        '
        ΑντιστοίχησηLabel.AutoSize = True
        ΑντιστοίχησηLabel.BackColor = System.Drawing.Color.Transparent
        ΑντιστοίχησηLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΑντιστοίχησηLabel.ForeColor = System.Drawing.Color.Red
        ΑντιστοίχησηLabel.Location = New System.Drawing.Point(48, 393)
        ΑντιστοίχησηLabel.Name = "ΑντιστοίχησηLabel"
        ΑντιστοίχησηLabel.Size = New System.Drawing.Size(57, 15)
        ΑντιστοίχησηLabel.TabIndex = 13
        ΑντιστοίχησηLabel.Text = "Pairing:"
        '
        'Επιλογή_σωστούLabel
        '
        Επιλογή_σωστούLabel.AutoSize = True
        Επιλογή_σωστούLabel.BackColor = System.Drawing.Color.Transparent
        Επιλογή_σωστούLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Επιλογή_σωστούLabel.ForeColor = System.Drawing.Color.Red
        Επιλογή_σωστούLabel.Location = New System.Drawing.Point(48, 419)
        Επιλογή_σωστούLabel.Name = "Επιλογή_σωστούLabel"
        Επιλογή_σωστούLabel.Size = New System.Drawing.Size(111, 15)
        Επιλογή_σωστούLabel.TabIndex = 15
        Επιλογή_σωστούLabel.Text = "Multiple Choice:"
        '
        'Συμπλήρωση_κενούLabel
        '
        Συμπλήρωση_κενούLabel.AutoSize = True
        Συμπλήρωση_κενούLabel.BackColor = System.Drawing.Color.Transparent
        Συμπλήρωση_κενούLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Συμπλήρωση_κενούLabel.ForeColor = System.Drawing.Color.Red
        Συμπλήρωση_κενούLabel.Location = New System.Drawing.Point(48, 445)
        Συμπλήρωση_κενούLabel.Name = "Συμπλήρωση_κενούLabel"
        Συμπλήρωση_κενούLabel.Size = New System.Drawing.Size(121, 15)
        Συμπλήρωση_κενούLabel.TabIndex = 17
        Συμπλήρωση_κενούLabel.Text = "Word Completion:"
        '
        'Προφορική_εξέτασηLabel
        '
        Προφορική_εξέτασηLabel.AutoSize = True
        Προφορική_εξέτασηLabel.BackColor = System.Drawing.Color.Transparent
        Προφορική_εξέτασηLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Προφορική_εξέτασηLabel.ForeColor = System.Drawing.Color.Red
        Προφορική_εξέτασηLabel.Location = New System.Drawing.Point(48, 471)
        Προφορική_εξέτασηLabel.Name = "Προφορική_εξέτασηLabel"
        Προφορική_εξέτασηLabel.Size = New System.Drawing.Size(99, 15)
        Προφορική_εξέτασηLabel.TabIndex = 23
        Προφορική_εξέτασηLabel.Text = "Spoken Exam:"
        '
        'Γραπτό_διαγώνισμαLabel
        '
        Γραπτό_διαγώνισμαLabel.AutoSize = True
        Γραπτό_διαγώνισμαLabel.BackColor = System.Drawing.Color.Transparent
        Γραπτό_διαγώνισμαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Γραπτό_διαγώνισμαLabel.ForeColor = System.Drawing.Color.Red
        Γραπτό_διαγώνισμαLabel.Location = New System.Drawing.Point(48, 497)
        Γραπτό_διαγώνισμαLabel.Name = "Γραπτό_διαγώνισμαLabel"
        Γραπτό_διαγώνισμαLabel.Size = New System.Drawing.Size(95, 15)
        Γραπτό_διαγώνισμαLabel.TabIndex = 24
        Γραπτό_διαγώνισμαLabel.Text = "Written exam:"
        '
        'Γραπτό_τέστLabel
        '
        Γραπτό_τέστLabel.AutoSize = True
        Γραπτό_τέστLabel.BackColor = System.Drawing.Color.Transparent
        Γραπτό_τέστLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Γραπτό_τέστLabel.ForeColor = System.Drawing.Color.Red
        Γραπτό_τέστLabel.Location = New System.Drawing.Point(48, 523)
        Γραπτό_τέστLabel.Name = "Γραπτό_τέστLabel"
        Γραπτό_τέστLabel.Size = New System.Drawing.Size(87, 15)
        Γραπτό_τέστLabel.TabIndex = 26
        Γραπτό_τέστLabel.Text = "Written Test:"
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.Red
        ΕνότηταLabel.Location = New System.Drawing.Point(48, 263)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(56, 15)
        ΕνότηταLabel.TabIndex = 28
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.Red
        ΟμάδαLabel.Location = New System.Drawing.Point(48, 289)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(61, 15)
        ΟμάδαLabel.TabIndex = 30
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Φωτοκουίζ_1Label
        '
        Φωτοκουίζ_1Label.AutoSize = True
        Φωτοκουίζ_1Label.BackColor = System.Drawing.Color.Transparent
        Φωτοκουίζ_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτοκουίζ_1Label.ForeColor = System.Drawing.Color.Red
        Φωτοκουίζ_1Label.Location = New System.Drawing.Point(48, 315)
        Φωτοκουίζ_1Label.Name = "Φωτοκουίζ_1Label"
        Φωτοκουίζ_1Label.Size = New System.Drawing.Size(87, 15)
        Φωτοκουίζ_1Label.TabIndex = 33
        Φωτοκουίζ_1Label.Text = "Photoquiz 1:"
        '
        'Φωτοκουίζ_2Label
        '
        Φωτοκουίζ_2Label.AutoSize = True
        Φωτοκουίζ_2Label.BackColor = System.Drawing.Color.Transparent
        Φωτοκουίζ_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Φωτοκουίζ_2Label.ForeColor = System.Drawing.Color.Red
        Φωτοκουίζ_2Label.Location = New System.Drawing.Point(48, 341)
        Φωτοκουίζ_2Label.Name = "Φωτοκουίζ_2Label"
        Φωτοκουίζ_2Label.Size = New System.Drawing.Size(87, 15)
        Φωτοκουίζ_2Label.TabIndex = 35
        Φωτοκουίζ_2Label.Text = "Photoquiz 2:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Εισαγωγή_εξέτασηςBindingNavigator
        '
        Me.Εισαγωγή_εξέτασηςBindingNavigator.AddNewItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.BindingSource = Me.Εισαγωγή_εξέτασηςBindingSource
        Me.Εισαγωγή_εξέτασηςBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem})
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Name = "Εισαγωγή_εξέτασηςBindingNavigator"
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1362, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 0
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Text = "BindingNavigator1"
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
        'Εισαγωγή_εξέτασηςBindingNavigatorSaveItem
        '
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Image = CType(resources.GetObject("Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Name = "Εισαγωγή_εξέτασηςBindingNavigatorSaveItem"
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Εισαγωγή_εξέτασηςBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Κωδικός_εξέτασηςTextBox
        '
        Me.Κωδικός_εξέτασηςTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός εξέτασης", True))
        Me.Κωδικός_εξέτασηςTextBox.Location = New System.Drawing.Point(173, 131)
        Me.Κωδικός_εξέτασηςTextBox.Name = "Κωδικός_εξέτασηςTextBox"
        Me.Κωδικός_εξέτασηςTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Κωδικός_εξέτασηςTextBox.TabIndex = 2
        '
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(173, 157)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 4
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(173, 183)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ΕπώνυμοTextBox.TabIndex = 6
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(173, 209)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ΌνομαTextBox.TabIndex = 8
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(173, 235)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 10
        '
        'Σωστό_ΛάθοςTextBox
        '
        Me.Σωστό_ΛάθοςTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Σωστό-Λάθος", True))
        Me.Σωστό_ΛάθοςTextBox.Location = New System.Drawing.Point(173, 365)
        Me.Σωστό_ΛάθοςTextBox.Name = "Σωστό_ΛάθοςTextBox"
        Me.Σωστό_ΛάθοςTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Σωστό_ΛάθοςTextBox.TabIndex = 12
        '
        'ΑντιστοίχησηTextBox
        '
        Me.ΑντιστοίχησηTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Αντιστοίχηση", True))
        Me.ΑντιστοίχησηTextBox.Location = New System.Drawing.Point(173, 391)
        Me.ΑντιστοίχησηTextBox.Name = "ΑντιστοίχησηTextBox"
        Me.ΑντιστοίχησηTextBox.Size = New System.Drawing.Size(55, 20)
        Me.ΑντιστοίχησηTextBox.TabIndex = 14
        '
        'Επιλογή_σωστούTextBox
        '
        Me.Επιλογή_σωστούTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επιλογή σωστού", True))
        Me.Επιλογή_σωστούTextBox.Location = New System.Drawing.Point(173, 417)
        Me.Επιλογή_σωστούTextBox.Name = "Επιλογή_σωστούTextBox"
        Me.Επιλογή_σωστούTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Επιλογή_σωστούTextBox.TabIndex = 16
        '
        'Συμπλήρωση_κενούTextBox
        '
        Me.Συμπλήρωση_κενούTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Συμπλήρωση κενού", True))
        Me.Συμπλήρωση_κενούTextBox.Location = New System.Drawing.Point(173, 443)
        Me.Συμπλήρωση_κενούTextBox.Name = "Συμπλήρωση_κενούTextBox"
        Me.Συμπλήρωση_κενούTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Συμπλήρωση_κενούTextBox.TabIndex = 18
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(51, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 42)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Insert New Examination"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(51, 587)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 42)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Save Examination"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Προφορική_εξέτασηTextBox
        '
        Me.Προφορική_εξέτασηTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Προφορική εξέταση", True))
        Me.Προφορική_εξέτασηTextBox.Location = New System.Drawing.Point(173, 469)
        Me.Προφορική_εξέτασηTextBox.Name = "Προφορική_εξέτασηTextBox"
        Me.Προφορική_εξέτασηTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Προφορική_εξέτασηTextBox.TabIndex = 24
        '
        'Γραπτό_διαγώνισμαTextBox
        '
        Me.Γραπτό_διαγώνισμαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Γραπτό διαγώνισμα", True))
        Me.Γραπτό_διαγώνισμαTextBox.Location = New System.Drawing.Point(173, 495)
        Me.Γραπτό_διαγώνισμαTextBox.Name = "Γραπτό_διαγώνισμαTextBox"
        Me.Γραπτό_διαγώνισμαTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Γραπτό_διαγώνισμαTextBox.TabIndex = 25
        '
        'Γραπτό_τέστTextBox
        '
        Me.Γραπτό_τέστTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Γραπτό τέστ", True))
        Me.Γραπτό_τέστTextBox.Location = New System.Drawing.Point(173, 521)
        Me.Γραπτό_τέστTextBox.Name = "Γραπτό_τέστTextBox"
        Me.Γραπτό_τέστTextBox.Size = New System.Drawing.Size(55, 20)
        Me.Γραπτό_τέστTextBox.TabIndex = 27
        '
        'Εισαγωγή_εξέτασηςDataGridView
        '
        Me.Εισαγωγή_εξέτασηςDataGridView.AutoGenerateColumns = False
        Me.Εισαγωγή_εξέτασηςDataGridView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.Εισαγωγή_εξέτασηςDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Εισαγωγή_εξέτασηςDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.Ενότητα, Me.Ομάδα, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.Εισαγωγή_εξέτασηςDataGridView.AllowUserToAddRows = False
        Me.Εισαγωγή_εξέτασηςDataGridView.DataSource = Me.Εισαγωγή_εξέτασηςBindingSource
        Me.Εισαγωγή_εξέτασηςDataGridView.Location = New System.Drawing.Point(403, 188)
        Me.Εισαγωγή_εξέτασηςDataGridView.Name = "Εισαγωγή_εξέτασηςDataGridView"
        Me.Εισαγωγή_εξέτασηςDataGridView.Size = New System.Drawing.Size(911, 441)
        Me.Εισαγωγή_εξέτασηςDataGridView.TabIndex = 27
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός εξέτασης"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Exam"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Κωδικός μαθητή"
        Me.DataGridViewTextBoxColumn2.HeaderText = "ID Student"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Επώνυμο"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Surname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Όνομα"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Ημερομηνία"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Ενότητα
        '
        Me.Ενότητα.DataPropertyName = "Ενότητα"
        Me.Ενότητα.HeaderText = "Course"
        Me.Ενότητα.Name = "Ενότητα"
        '
        'Ομάδα
        '
        Me.Ομάδα.DataPropertyName = "Ομάδα"
        Me.Ομάδα.HeaderText = "Chapter"
        Me.Ομάδα.Name = "Ομάδα"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Φωτοκουίζ 1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Photoquiz 1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Φωτοκουίζ 2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Photoquiz 2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Σωστό-Λάθος"
        Me.DataGridViewTextBoxColumn8.HeaderText = "True-False"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Αντιστοίχηση"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Pairing"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Επιλογή σωστού"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Multiple Choice"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Συμπλήρωση κενού"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Word Completion"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Προφορική εξέταση"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Spoken Exam"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Γραπτό διαγώνισμα"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Written Exam"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Γραπτό τέστ"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Written Test"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(173, 261)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ΕνότηταTextBox.TabIndex = 29
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(173, 287)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ΟμάδαTextBox.TabIndex = 31
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(1147, 662)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 42)
        Me.Button3.TabIndex = 32
        Me.Button3.Text = "Exit"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Φωτοκουίζ_1TextBox
        '
        Me.Φωτοκουίζ_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Φωτοκουίζ 1", True))
        Me.Φωτοκουίζ_1TextBox.Location = New System.Drawing.Point(173, 313)
        Me.Φωτοκουίζ_1TextBox.Name = "Φωτοκουίζ_1TextBox"
        Me.Φωτοκουίζ_1TextBox.Size = New System.Drawing.Size(55, 20)
        Me.Φωτοκουίζ_1TextBox.TabIndex = 34
        '
        'Φωτοκουίζ_2TextBox
        '
        Me.Φωτοκουίζ_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Φωτοκουίζ 2", True))
        Me.Φωτοκουίζ_2TextBox.Location = New System.Drawing.Point(173, 339)
        Me.Φωτοκουίζ_2TextBox.Name = "Φωτοκουίζ_2TextBox"
        Me.Φωτοκουίζ_2TextBox.Size = New System.Drawing.Size(55, 20)
        Me.Φωτοκουίζ_2TextBox.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(747, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(254, 25)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "EXAMS ENTRY TABLE"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(474, 662)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(269, 42)
        Me.Button4.TabIndex = 38
        Me.Button4.Text = "Export Table to Excel"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Storm1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Φωτοκουίζ_2Label)
        Me.Controls.Add(Me.Φωτοκουίζ_2TextBox)
        Me.Controls.Add(Φωτοκουίζ_1Label)
        Me.Controls.Add(Me.Φωτοκουίζ_1TextBox)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Me.ΟμάδαTextBox)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(Me.ΕνότηταTextBox)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςDataGridView)
        Me.Controls.Add(Γραπτό_τέστLabel)
        Me.Controls.Add(Me.Γραπτό_τέστTextBox)
        Me.Controls.Add(Γραπτό_διαγώνισμαLabel)
        Me.Controls.Add(Me.Γραπτό_διαγώνισμαTextBox)
        Me.Controls.Add(Προφορική_εξέτασηLabel)
        Me.Controls.Add(Me.Προφορική_εξέτασηTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Κωδικός_εξέτασηςLabel)
        Me.Controls.Add(Me.Κωδικός_εξέτασηςTextBox)
        Me.Controls.Add(Κωδικός_μαθητήLabel)
        Me.Controls.Add(Me.Κωδικός_μαθητήTextBox)
        Me.Controls.Add(ΕπώνυμοLabel)
        Me.Controls.Add(Me.ΕπώνυμοTextBox)
        Me.Controls.Add(ΌνομαLabel)
        Me.Controls.Add(Me.ΌνομαTextBox)
        Me.Controls.Add(ΗμερομηνίαLabel)
        Me.Controls.Add(Me.ΗμερομηνίαDateTimePicker)
        Me.Controls.Add(Σωστό_ΛάθοςLabel)
        Me.Controls.Add(Me.Σωστό_ΛάθοςTextBox)
        Me.Controls.Add(ΑντιστοίχησηLabel)
        Me.Controls.Add(Me.ΑντιστοίχησηTextBox)
        Me.Controls.Add(Επιλογή_σωστούLabel)
        Me.Controls.Add(Me.Επιλογή_σωστούTextBox)
        Me.Controls.Add(Συμπλήρωση_κενούLabel)
        Me.Controls.Add(Me.Συμπλήρωση_κενούTextBox)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form8"
        Me.Text = "EXAMS ENTRY"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        CType(Me.Εισαγωγή_εξέτασηςDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Εισαγωγή_εξέτασηςBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Εισαγωγή_εξέτασηςBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Κωδικός_εξέτασηςTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κωδικός_μαθητήTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕπώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΌνομαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΗμερομηνίαDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Σωστό_ΛάθοςTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΑντιστοίχησηTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Επιλογή_σωστούTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Συμπλήρωση_κενούTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Προφορική_εξέτασηTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Γραπτό_διαγώνισμαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Γραπτό_τέστTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Εισαγωγή_εξέτασηςDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Φωτοκουίζ_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Φωτοκουίζ_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ενότητα As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ομάδα As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
