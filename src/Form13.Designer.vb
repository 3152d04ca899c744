<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form13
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form13))
        Dim ΕνότηταLabel11 As System.Windows.Forms.Label
        Dim ΟμάδαLabel11 As System.Windows.Forms.Label
        Dim Ερώτηση_1Label As System.Windows.Forms.Label
        Dim Απάντηση_1αLabel As System.Windows.Forms.Label
        Dim Έλεγχος_1αLabel As System.Windows.Forms.Label
        Dim Απάντηση_1βLabel As System.Windows.Forms.Label
        Dim Έλεγχος_1βLabel As System.Windows.Forms.Label
        Dim Απάντηση_1γLabel As System.Windows.Forms.Label
        Dim Έλεγχος_1γLabel As System.Windows.Forms.Label
        Dim Απάντηση_1δLabel As System.Windows.Forms.Label
        Dim Έλεγχος_1δLabel As System.Windows.Forms.Label
        Dim Ερώτηση_2Label As System.Windows.Forms.Label
        Dim Απάντηση_2αLabel As System.Windows.Forms.Label
        Dim Έλεγχος_2αLabel As System.Windows.Forms.Label
        Dim Απάντηση_2βLabel As System.Windows.Forms.Label
        Dim Έλεγχος_2βLabel As System.Windows.Forms.Label
        Dim Απάντηση_2γLabel As System.Windows.Forms.Label
        Dim Έλεγχος_2γLabel As System.Windows.Forms.Label
        Dim Απάντηση_2δLabel As System.Windows.Forms.Label
        Dim Έλεγχος_2δLabel As System.Windows.Forms.Label
        Dim Ερώτηση_3Label As System.Windows.Forms.Label
        Dim Απάντηση_3αLabel As System.Windows.Forms.Label
        Dim Έλεγχος_3αLabel As System.Windows.Forms.Label
        Dim Απάντηση_3βLabel As System.Windows.Forms.Label
        Dim Έλεγχος_3βLabel As System.Windows.Forms.Label
        Dim Απάντηση_3γLabel As System.Windows.Forms.Label
        Dim Έλεγχος_3γLabel As System.Windows.Forms.Label
        Dim Απάντηση_3δLabel As System.Windows.Forms.Label
        Dim Έλεγχος_3δLabel As System.Windows.Forms.Label
        Dim Ερώτηση_4Label As System.Windows.Forms.Label
        Dim Απάντηση_4αLabel As System.Windows.Forms.Label
        Dim Έλεγχος_4αLabel As System.Windows.Forms.Label
        Dim Απάντηση_4βLabel As System.Windows.Forms.Label
        Dim Έλεγχος_4βLabel As System.Windows.Forms.Label
        Dim Απάντηση_4γLabel As System.Windows.Forms.Label
        Dim Έλεγχος_4γLabel As System.Windows.Forms.Label
        Dim Απάντηση_4δLabel As System.Windows.Forms.Label
        Dim Έλεγχος_4δLabel As System.Windows.Forms.Label
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΕνότηταTextBox1 = New System.Windows.Forms.TextBox()
        Me.ΟμάδαTextBox1 = New System.Windows.Forms.TextBox()
        Me.Ερώτηση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_1αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_1βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_1γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_1δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_1δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_2αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_2δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_2δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_3αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_3δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_3δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ερώτηση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_4αTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4βTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4γTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Απάντηση_4δTextBox = New System.Windows.Forms.TextBox()
        Me.Έλεγχος_4δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ΕνότηταLabel11
        '
        ΕνότηταLabel11 = New System.Windows.Forms.Label()
        ΕνότηταLabel11.AutoSize = True
        ΕνότηταLabel11.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel11.ForeColor = System.Drawing.Color.Maroon
        ΕνότηταLabel11.Location = New System.Drawing.Point(34, 146)
        ΕνότηταLabel11.Name = "ΕνότηταLabel1"
        ΕνότηταLabel11.Size = New System.Drawing.Size(61, 16)
        ΕνότηταLabel11.TabIndex = 9
        ΕνότηταLabel11.Text = "Course:"
        '
        'ΟμάδαLabel11
        '
        ΟμάδαLabel11 = New System.Windows.Forms.Label()
        ΟμάδαLabel11.AutoSize = True
        ΟμάδαLabel11.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel11.ForeColor = System.Drawing.Color.Maroon
        ΟμάδαLabel11.Location = New System.Drawing.Point(34, 172)
        ΟμάδαLabel11.Name = "ΟμάδαLabel1"
        ΟμάδαLabel11.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel11.TabIndex = 11
        ΟμάδαLabel11.Text = "Chapter:"
        '
        'Ερώτηση_1Label
        '
        Ερώτηση_1Label = New System.Windows.Forms.Label()
        Ερώτηση_1Label.AutoSize = True
        Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_1Label.ForeColor = System.Drawing.Color.Maroon
        Ερώτηση_1Label.Location = New System.Drawing.Point(34, 238)
        Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Ερώτηση_1Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_1Label.TabIndex = 13
        Ερώτηση_1Label.Text = "Question 1:"
        '
        'Απάντηση_1αLabel
        '
        Απάντηση_1αLabel = New System.Windows.Forms.Label()
        Απάντηση_1αLabel.AutoSize = True
        Απάντηση_1αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1αLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_1αLabel.Location = New System.Drawing.Point(34, 298)
        Απάντηση_1αLabel.Name = "Απάντηση_1αLabel"
        Απάντηση_1αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_1αLabel.TabIndex = 15
        Απάντηση_1αLabel.Text = "Answer 1A:"
        '
        'Έλεγχος_1αLabel
        '
        Έλεγχος_1αLabel = New System.Windows.Forms.Label()
        Έλεγχος_1αLabel.AutoSize = True
        Έλεγχος_1αLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_1αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_1αLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_1αLabel.Location = New System.Drawing.Point(34, 325)
        Έλεγχος_1αLabel.Name = "Έλεγχος_1αLabel"
        Έλεγχος_1αLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_1αLabel.TabIndex = 17
        Έλεγχος_1αLabel.Text = "Control 1A:"
        '
        'Απάντηση_1βLabel
        '
        Απάντηση_1βLabel = New System.Windows.Forms.Label()
        Απάντηση_1βLabel.AutoSize = True
        Απάντηση_1βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1βLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_1βLabel.Location = New System.Drawing.Point(34, 354)
        Απάντηση_1βLabel.Name = "Απάντηση_1βLabel"
        Απάντηση_1βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_1βLabel.TabIndex = 19
        Απάντηση_1βLabel.Text = "Answer 1B:"
        '
        'Έλεγχος_1βLabel
        '
        Έλεγχος_1βLabel = New System.Windows.Forms.Label()
        Έλεγχος_1βLabel.AutoSize = True
        Έλεγχος_1βLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_1βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_1βLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_1βLabel.Location = New System.Drawing.Point(34, 381)
        Έλεγχος_1βLabel.Name = "Έλεγχος_1βLabel"
        Έλεγχος_1βLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_1βLabel.TabIndex = 21
        Έλεγχος_1βLabel.Text = "Control 1B:"
        '
        'Απάντηση_1γLabel
        '
        Απάντηση_1γLabel = New System.Windows.Forms.Label()
        Απάντηση_1γLabel.AutoSize = True
        Απάντηση_1γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1γLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_1γLabel.Location = New System.Drawing.Point(34, 409)
        Απάντηση_1γLabel.Name = "Απάντηση_1γLabel"
        Απάντηση_1γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_1γLabel.TabIndex = 23
        Απάντηση_1γLabel.Text = "Answer 1C:"
        '
        'Έλεγχος_1γLabel
        '
        Έλεγχος_1γLabel = New System.Windows.Forms.Label()
        Έλεγχος_1γLabel.AutoSize = True
        Έλεγχος_1γLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_1γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_1γLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_1γLabel.Location = New System.Drawing.Point(34, 437)
        Έλεγχος_1γLabel.Name = "Έλεγχος_1γLabel"
        Έλεγχος_1γLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_1γLabel.TabIndex = 25
        Έλεγχος_1γLabel.Text = "Control 1C:"
        '
        'Απάντηση_1δLabel
        '
        Απάντηση_1δLabel = New System.Windows.Forms.Label()
        Απάντηση_1δLabel.AutoSize = True
        Απάντηση_1δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_1δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_1δLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_1δLabel.Location = New System.Drawing.Point(34, 465)
        Απάντηση_1δLabel.Name = "Απάντηση_1δLabel"
        Απάντηση_1δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_1δLabel.TabIndex = 27
        Απάντηση_1δLabel.Text = "Answer 1D:"
        '
        'Έλεγχος_1δLabel
        '
        Έλεγχος_1δLabel = New System.Windows.Forms.Label()
        Έλεγχος_1δLabel.AutoSize = True
        Έλεγχος_1δLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_1δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_1δLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_1δLabel.Location = New System.Drawing.Point(34, 493)
        Έλεγχος_1δLabel.Name = "Έλεγχος_1δLabel"
        Έλεγχος_1δLabel.Size = New System.Drawing.Size(71, 13)
        Έλεγχος_1δLabel.TabIndex = 29
        Έλεγχος_1δLabel.Text = "Control 1D:"
        '
        'Ερώτηση_2Label
        '
        Ερώτηση_2Label = New System.Windows.Forms.Label()
        Ερώτηση_2Label.AutoSize = True
        Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_2Label.ForeColor = System.Drawing.Color.White
        Ερώτηση_2Label.Location = New System.Drawing.Point(714, 241)
        Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Ερώτηση_2Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_2Label.TabIndex = 31
        Ερώτηση_2Label.Text = "Question 2:"
        '
        'Απάντηση_2αLabel
        '
        Απάντηση_2αLabel = New System.Windows.Forms.Label()
        Απάντηση_2αLabel.AutoSize = True
        Απάντηση_2αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2αLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_2αLabel.Location = New System.Drawing.Point(714, 301)
        Απάντηση_2αLabel.Name = "Απάντηση_2αLabel"
        Απάντηση_2αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_2αLabel.TabIndex = 33
        Απάντηση_2αLabel.Text = "Answer 2A:"
        '
        'Έλεγχος_2αLabel
        '
        Έλεγχος_2αLabel = New System.Windows.Forms.Label()
        Έλεγχος_2αLabel.AutoSize = True
        Έλεγχος_2αLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_2αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_2αLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_2αLabel.Location = New System.Drawing.Point(714, 328)
        Έλεγχος_2αLabel.Name = "Έλεγχος_2αLabel"
        Έλεγχος_2αLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_2αLabel.TabIndex = 35
        Έλεγχος_2αLabel.Text = "Control 2A:"
        '
        'Απάντηση_2βLabel
        '
        Απάντηση_2βLabel = New System.Windows.Forms.Label()
        Απάντηση_2βLabel.AutoSize = True
        Απάντηση_2βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2βLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_2βLabel.Location = New System.Drawing.Point(714, 357)
        Απάντηση_2βLabel.Name = "Απάντηση_2βLabel"
        Απάντηση_2βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_2βLabel.TabIndex = 37
        Απάντηση_2βLabel.Text = "Answer 2B:"
        '
        'Έλεγχος_2βLabel
        '
        Έλεγχος_2βLabel = New System.Windows.Forms.Label()
        Έλεγχος_2βLabel.AutoSize = True
        Έλεγχος_2βLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_2βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_2βLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_2βLabel.Location = New System.Drawing.Point(714, 384)
        Έλεγχος_2βLabel.Name = "Έλεγχος_2βLabel"
        Έλεγχος_2βLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_2βLabel.TabIndex = 39
        Έλεγχος_2βLabel.Text = "Control 2B:"
        '
        'Απάντηση_2γLabel
        '
        Απάντηση_2γLabel = New System.Windows.Forms.Label()
        Απάντηση_2γLabel.AutoSize = True
        Απάντηση_2γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2γLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_2γLabel.Location = New System.Drawing.Point(714, 412)
        Απάντηση_2γLabel.Name = "Απάντηση_2γLabel"
        Απάντηση_2γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_2γLabel.TabIndex = 41
        Απάντηση_2γLabel.Text = "Answer 2C:"
        '
        'Έλεγχος_2γLabel
        '
        Έλεγχος_2γLabel = New System.Windows.Forms.Label()
        Έλεγχος_2γLabel.AutoSize = True
        Έλεγχος_2γLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_2γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_2γLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_2γLabel.Location = New System.Drawing.Point(714, 440)
        Έλεγχος_2γLabel.Name = "Έλεγχος_2γLabel"
        Έλεγχος_2γLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_2γLabel.TabIndex = 43
        Έλεγχος_2γLabel.Text = "Control 2C:"
        '
        'Απάντηση_2δLabel
        '
        Απάντηση_2δLabel = New System.Windows.Forms.Label()
        Απάντηση_2δLabel.AutoSize = True
        Απάντηση_2δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_2δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_2δLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_2δLabel.Location = New System.Drawing.Point(714, 468)
        Απάντηση_2δLabel.Name = "Απάντηση_2δLabel"
        Απάντηση_2δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_2δLabel.TabIndex = 45
        Απάντηση_2δLabel.Text = "Answer 2D:"
        '
        'Έλεγχος_2δLabel
        '
        Έλεγχος_2δLabel = New System.Windows.Forms.Label()
        Έλεγχος_2δLabel.AutoSize = True
        Έλεγχος_2δLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_2δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_2δLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_2δLabel.Location = New System.Drawing.Point(715, 496)
        Έλεγχος_2δLabel.Name = "Έλεγχος_2δLabel"
        Έλεγχος_2δLabel.Size = New System.Drawing.Size(71, 13)
        Έλεγχος_2δLabel.TabIndex = 47
        Έλεγχος_2δLabel.Text = "Control 2D:"
        '
        'Ερώτηση_3Label
        '
        Ερώτηση_3Label = New System.Windows.Forms.Label()
        Ερώτηση_3Label.AutoSize = True
        Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_3Label.ForeColor = System.Drawing.Color.Maroon
        Ερώτηση_3Label.Location = New System.Drawing.Point(34, 554)
        Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Ερώτηση_3Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_3Label.TabIndex = 49
        Ερώτηση_3Label.Text = "Question 3:"
        '
        'Απάντηση_3αLabel
        '
        Απάντηση_3αLabel = New System.Windows.Forms.Label()
        Απάντηση_3αLabel.AutoSize = True
        Απάντηση_3αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3αLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_3αLabel.Location = New System.Drawing.Point(34, 609)
        Απάντηση_3αLabel.Name = "Απάντηση_3αLabel"
        Απάντηση_3αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_3αLabel.TabIndex = 51
        Απάντηση_3αLabel.Text = "Answer 3A:"
        '
        'Έλεγχος_3αLabel
        '
        Έλεγχος_3αLabel = New System.Windows.Forms.Label()
        Έλεγχος_3αLabel.AutoSize = True
        Έλεγχος_3αLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_3αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_3αLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_3αLabel.Location = New System.Drawing.Point(34, 637)
        Έλεγχος_3αLabel.Name = "Έλεγχος_3αLabel"
        Έλεγχος_3αLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_3αLabel.TabIndex = 53
        Έλεγχος_3αLabel.Text = "Control 3A:"
        '
        'Απάντηση_3βLabel
        '
        Απάντηση_3βLabel = New System.Windows.Forms.Label()
        Απάντηση_3βLabel.AutoSize = True
        Απάντηση_3βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3βLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_3βLabel.Location = New System.Drawing.Point(34, 666)
        Απάντηση_3βLabel.Name = "Απάντηση_3βLabel"
        Απάντηση_3βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_3βLabel.TabIndex = 55
        Απάντηση_3βLabel.Text = "Answer 3B:"
        '
        'Έλεγχος_3βLabel
        '
        Έλεγχος_3βLabel = New System.Windows.Forms.Label()
        Έλεγχος_3βLabel.AutoSize = True
        Έλεγχος_3βLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_3βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_3βLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_3βLabel.Location = New System.Drawing.Point(34, 693)
        Έλεγχος_3βLabel.Name = "Έλεγχος_3βLabel"
        Έλεγχος_3βLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_3βLabel.TabIndex = 57
        Έλεγχος_3βLabel.Text = "Control 3B:"
        '
        'Απάντηση_3γLabel
        '
        Απάντηση_3γLabel = New System.Windows.Forms.Label()
        Απάντηση_3γLabel.AutoSize = True
        Απάντηση_3γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3γLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_3γLabel.Location = New System.Drawing.Point(34, 722)
        Απάντηση_3γLabel.Name = "Απάντηση_3γLabel"
        Απάντηση_3γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_3γLabel.TabIndex = 59
        Απάντηση_3γLabel.Text = "Answer 3C:"
        '
        'Έλεγχος_3γLabel
        '
        Έλεγχος_3γLabel = New System.Windows.Forms.Label()
        Έλεγχος_3γLabel.AutoSize = True
        Έλεγχος_3γLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_3γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_3γLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_3γLabel.Location = New System.Drawing.Point(34, 749)
        Έλεγχος_3γLabel.Name = "Έλεγχος_3γLabel"
        Έλεγχος_3γLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_3γLabel.TabIndex = 61
        Έλεγχος_3γLabel.Text = "Control 3C:"
        '
        'Απάντηση_3δLabel
        '
        Απάντηση_3δLabel = New System.Windows.Forms.Label()
        Απάντηση_3δLabel.AutoSize = True
        Απάντηση_3δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_3δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_3δLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_3δLabel.Location = New System.Drawing.Point(34, 778)
        Απάντηση_3δLabel.Name = "Απάντηση_3δLabel"
        Απάντηση_3δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_3δLabel.TabIndex = 63
        Απάντηση_3δLabel.Text = "Answer 3D:"
        '
        'Έλεγχος_3δLabel
        '
        Έλεγχος_3δLabel = New System.Windows.Forms.Label()
        Έλεγχος_3δLabel.AutoSize = True
        Έλεγχος_3δLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_3δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_3δLabel.ForeColor = System.Drawing.Color.Maroon
        Έλεγχος_3δLabel.Location = New System.Drawing.Point(34, 805)
        Έλεγχος_3δLabel.Name = "Έλεγχος_3δLabel"
        Έλεγχος_3δLabel.Size = New System.Drawing.Size(71, 13)
        Έλεγχος_3δLabel.TabIndex = 65
        Έλεγχος_3δLabel.Text = "Control 3D:"
        '
        'Ερώτηση_4Label
        '
        Ερώτηση_4Label = New System.Windows.Forms.Label()
        Ερώτηση_4Label.AutoSize = True
        Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Ερώτηση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Ερώτηση_4Label.ForeColor = System.Drawing.Color.White
        Ερώτηση_4Label.Location = New System.Drawing.Point(713, 554)
        Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Ερώτηση_4Label.Size = New System.Drawing.Size(101, 20)
        Ερώτηση_4Label.TabIndex = 67
        Ερώτηση_4Label.Text = "Question 4:"
        '
        'Απάντηση_4αLabel
        '
        Απάντηση_4αLabel = New System.Windows.Forms.Label()
        Απάντηση_4αLabel.AutoSize = True
        Απάντηση_4αLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4αLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_4αLabel.Location = New System.Drawing.Point(714, 609)
        Απάντηση_4αLabel.Name = "Απάντηση_4αLabel"
        Απάντηση_4αLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_4αLabel.TabIndex = 69
        Απάντηση_4αLabel.Text = "Answer 4A:"
        '
        'Έλεγχος_4αLabel
        '
        Έλεγχος_4αLabel = New System.Windows.Forms.Label()
        Έλεγχος_4αLabel.AutoSize = True
        Έλεγχος_4αLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_4αLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_4αLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_4αLabel.Location = New System.Drawing.Point(714, 637)
        Έλεγχος_4αLabel.Name = "Έλεγχος_4αLabel"
        Έλεγχος_4αLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_4αLabel.TabIndex = 71
        Έλεγχος_4αLabel.Text = "Control 4A:"
        '
        'Απάντηση_4βLabel
        '
        Απάντηση_4βLabel = New System.Windows.Forms.Label()
        Απάντηση_4βLabel.AutoSize = True
        Απάντηση_4βLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4βLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_4βLabel.Location = New System.Drawing.Point(714, 666)
        Απάντηση_4βLabel.Name = "Απάντηση_4βLabel"
        Απάντηση_4βLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_4βLabel.TabIndex = 73
        Απάντηση_4βLabel.Text = "Answer 4B:"
        '
        'Έλεγχος_4βLabel
        '
        Έλεγχος_4βLabel = New System.Windows.Forms.Label()
        Έλεγχος_4βLabel.AutoSize = True
        Έλεγχος_4βLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_4βLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_4βLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_4βLabel.Location = New System.Drawing.Point(714, 693)
        Έλεγχος_4βLabel.Name = "Έλεγχος_4βLabel"
        Έλεγχος_4βLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_4βLabel.TabIndex = 75
        Έλεγχος_4βLabel.Text = "Control 4B:"
        '
        'Απάντηση_4γLabel
        '
        Απάντηση_4γLabel = New System.Windows.Forms.Label()
        Απάντηση_4γLabel.AutoSize = True
        Απάντηση_4γLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4γLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_4γLabel.Location = New System.Drawing.Point(714, 722)
        Απάντηση_4γLabel.Name = "Απάντηση_4γLabel"
        Απάντηση_4γLabel.Size = New System.Drawing.Size(71, 13)
        Απάντηση_4γLabel.TabIndex = 77
        Απάντηση_4γLabel.Text = "Answer 4C:"
        '
        'Έλεγχος_4γLabel
        '
        Έλεγχος_4γLabel = New System.Windows.Forms.Label()
        Έλεγχος_4γLabel.AutoSize = True
        Έλεγχος_4γLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_4γLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_4γLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_4γLabel.Location = New System.Drawing.Point(714, 749)
        Έλεγχος_4γLabel.Name = "Έλεγχος_4γLabel"
        Έλεγχος_4γLabel.Size = New System.Drawing.Size(70, 13)
        Έλεγχος_4γLabel.TabIndex = 79
        Έλεγχος_4γLabel.Text = "Control 4C:"
        '
        'Απάντηση_4δLabel
        '
        Απάντηση_4δLabel = New System.Windows.Forms.Label()
        Απάντηση_4δLabel.AutoSize = True
        Απάντηση_4δLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_4δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_4δLabel.ForeColor = System.Drawing.Color.White
        Απάντηση_4δLabel.Location = New System.Drawing.Point(714, 778)
        Απάντηση_4δLabel.Name = "Απάντηση_4δLabel"
        Απάντηση_4δLabel.Size = New System.Drawing.Size(72, 13)
        Απάντηση_4δLabel.TabIndex = 81
        Απάντηση_4δLabel.Text = "Answer 4D:"
        '
        'Έλεγχος_4δLabel
        '
        Έλεγχος_4δLabel = New System.Windows.Forms.Label()
        Έλεγχος_4δLabel.AutoSize = True
        Έλεγχος_4δLabel.BackColor = System.Drawing.Color.Transparent
        Έλεγχος_4δLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Έλεγχος_4δLabel.ForeColor = System.Drawing.Color.White
        Έλεγχος_4δLabel.Location = New System.Drawing.Point(714, 805)
        Έλεγχος_4δLabel.Name = "Έλεγχος_4δLabel"
        Έλεγχος_4δLabel.Size = New System.Drawing.Size(71, 13)
        Έλεγχος_4δLabel.TabIndex = 83
        Έλεγχος_4δLabel.Text = "Control 4D:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ασκήσεις_επιλογής_του_σωστούBindingSource
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.DataMember = "Ασκήσεις επιλογής του σωστού"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Ασκήσεις_επιλογής_του_σωστούTableAdapter
        '
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_επιλογής_του_σωστούBindingNavigator
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.AddNewItem = Nothing
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.BindingSource = Me.Ασκήσεις_επιλογής_του_σωστούBindingSource
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem})
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Name = "Ασκήσεις_επιλογής_του_σωστούBindingNavigator"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Size = New System.Drawing.Size(1345, 25)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.TabIndex = 0
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.Text = "BindingNavigator1"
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
        'Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Name = "Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem"
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΕνότηταTextBox1
        '
        Me.ΕνότηταTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταTextBox1.Location = New System.Drawing.Point(147, 142)
        Me.ΕνότηταTextBox1.Name = "ΕνότηταTextBox1"
        Me.ΕνότηταTextBox1.Size = New System.Drawing.Size(104, 22)
        Me.ΕνότηταTextBox1.TabIndex = 10
        '
        'ΟμάδαTextBox1
        '
        Me.ΟμάδαTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαTextBox1.Location = New System.Drawing.Point(147, 168)
        Me.ΟμάδαTextBox1.Name = "ΟμάδαTextBox1"
        Me.ΟμάδαTextBox1.Size = New System.Drawing.Size(104, 22)
        Me.ΟμάδαTextBox1.TabIndex = 12
        '
        'Ερώτηση_1TextBox
        '
        Me.Ερώτηση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1TextBox.Location = New System.Drawing.Point(147, 235)
        Me.Ερώτηση_1TextBox.Multiline = True
        Me.Ερώτηση_1TextBox.Name = "Ερώτηση_1TextBox"
        Me.Ερώτηση_1TextBox.Size = New System.Drawing.Size(516, 42)
        Me.Ερώτηση_1TextBox.TabIndex = 14
        '
        'Απάντηση_1αTextBox
        '
        Me.Απάντηση_1αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1α", True))
        Me.Απάντηση_1αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1αTextBox.Location = New System.Drawing.Point(147, 294)
        Me.Απάντηση_1αTextBox.Name = "Απάντηση_1αTextBox"
        Me.Απάντηση_1αTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_1αTextBox.TabIndex = 16
        '
        'Έλεγχος_1αCheckBox
        '
        Me.Έλεγχος_1αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1α", True))
        Me.Έλεγχος_1αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1αCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1αCheckBox.Location = New System.Drawing.Point(147, 320)
        Me.Έλεγχος_1αCheckBox.Name = "Έλεγχος_1αCheckBox"
        Me.Έλεγχος_1αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1αCheckBox.TabIndex = 18
        Me.Έλεγχος_1αCheckBox.Text = "Check If True"
        Me.Έλεγχος_1αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_1βTextBox
        '
        Me.Απάντηση_1βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1β", True))
        Me.Απάντηση_1βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1βTextBox.Location = New System.Drawing.Point(147, 350)
        Me.Απάντηση_1βTextBox.Name = "Απάντηση_1βTextBox"
        Me.Απάντηση_1βTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_1βTextBox.TabIndex = 20
        '
        'Έλεγχος_1βCheckBox
        '
        Me.Έλεγχος_1βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1β", True))
        Me.Έλεγχος_1βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1βCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1βCheckBox.Location = New System.Drawing.Point(147, 376)
        Me.Έλεγχος_1βCheckBox.Name = "Έλεγχος_1βCheckBox"
        Me.Έλεγχος_1βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1βCheckBox.TabIndex = 22
        Me.Έλεγχος_1βCheckBox.Text = "Check If True"
        Me.Έλεγχος_1βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_1γTextBox
        '
        Me.Απάντηση_1γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1γ", True))
        Me.Απάντηση_1γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1γTextBox.Location = New System.Drawing.Point(147, 406)
        Me.Απάντηση_1γTextBox.Name = "Απάντηση_1γTextBox"
        Me.Απάντηση_1γTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_1γTextBox.TabIndex = 24
        '
        'Έλεγχος_1γCheckBox
        '
        Me.Έλεγχος_1γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1γ", True))
        Me.Έλεγχος_1γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1γCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1γCheckBox.Location = New System.Drawing.Point(147, 432)
        Me.Έλεγχος_1γCheckBox.Name = "Έλεγχος_1γCheckBox"
        Me.Έλεγχος_1γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1γCheckBox.TabIndex = 26
        Me.Έλεγχος_1γCheckBox.Text = "Check If True"
        Me.Έλεγχος_1γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_1δTextBox
        '
        Me.Απάντηση_1δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1δ", True))
        Me.Απάντηση_1δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1δTextBox.Location = New System.Drawing.Point(147, 462)
        Me.Απάντηση_1δTextBox.Name = "Απάντηση_1δTextBox"
        Me.Απάντηση_1δTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_1δTextBox.TabIndex = 28
        '
        'Έλεγχος_1δCheckBox
        '
        Me.Έλεγχος_1δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1δ", True))
        Me.Έλεγχος_1δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_1δCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_1δCheckBox.Location = New System.Drawing.Point(147, 488)
        Me.Έλεγχος_1δCheckBox.Name = "Έλεγχος_1δCheckBox"
        Me.Έλεγχος_1δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1δCheckBox.TabIndex = 30
        Me.Έλεγχος_1δCheckBox.Text = "Check If True"
        Me.Έλεγχος_1δCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_2TextBox
        '
        Me.Ερώτηση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2TextBox.Location = New System.Drawing.Point(827, 238)
        Me.Ερώτηση_2TextBox.Multiline = True
        Me.Ερώτηση_2TextBox.Name = "Ερώτηση_2TextBox"
        Me.Ερώτηση_2TextBox.Size = New System.Drawing.Size(516, 42)
        Me.Ερώτηση_2TextBox.TabIndex = 32
        '
        'Απάντηση_2αTextBox
        '
        Me.Απάντηση_2αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2α", True))
        Me.Απάντηση_2αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2αTextBox.Location = New System.Drawing.Point(827, 297)
        Me.Απάντηση_2αTextBox.Name = "Απάντηση_2αTextBox"
        Me.Απάντηση_2αTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_2αTextBox.TabIndex = 34
        '
        'Έλεγχος_2αCheckBox
        '
        Me.Έλεγχος_2αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2α", True))
        Me.Έλεγχος_2αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2αCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_2αCheckBox.Location = New System.Drawing.Point(827, 323)
        Me.Έλεγχος_2αCheckBox.Name = "Έλεγχος_2αCheckBox"
        Me.Έλεγχος_2αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2αCheckBox.TabIndex = 36
        Me.Έλεγχος_2αCheckBox.Text = "Check If True"
        Me.Έλεγχος_2αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2βTextBox
        '
        Me.Απάντηση_2βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2β", True))
        Me.Απάντηση_2βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2βTextBox.Location = New System.Drawing.Point(827, 353)
        Me.Απάντηση_2βTextBox.Name = "Απάντηση_2βTextBox"
        Me.Απάντηση_2βTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_2βTextBox.TabIndex = 38
        '
        'Έλεγχος_2βCheckBox
        '
        Me.Έλεγχος_2βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2β", True))
        Me.Έλεγχος_2βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2βCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_2βCheckBox.Location = New System.Drawing.Point(827, 379)
        Me.Έλεγχος_2βCheckBox.Name = "Έλεγχος_2βCheckBox"
        Me.Έλεγχος_2βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2βCheckBox.TabIndex = 40
        Me.Έλεγχος_2βCheckBox.Text = "Check If True"
        Me.Έλεγχος_2βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2γTextBox
        '
        Me.Απάντηση_2γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2γ", True))
        Me.Απάντηση_2γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2γTextBox.Location = New System.Drawing.Point(827, 409)
        Me.Απάντηση_2γTextBox.Name = "Απάντηση_2γTextBox"
        Me.Απάντηση_2γTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_2γTextBox.TabIndex = 42
        '
        'Έλεγχος_2γCheckBox
        '
        Me.Έλεγχος_2γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2γ", True))
        Me.Έλεγχος_2γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2γCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_2γCheckBox.Location = New System.Drawing.Point(827, 435)
        Me.Έλεγχος_2γCheckBox.Name = "Έλεγχος_2γCheckBox"
        Me.Έλεγχος_2γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2γCheckBox.TabIndex = 44
        Me.Έλεγχος_2γCheckBox.Text = "Check If True"
        Me.Έλεγχος_2γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_2δTextBox
        '
        Me.Απάντηση_2δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2δ", True))
        Me.Απάντηση_2δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2δTextBox.Location = New System.Drawing.Point(827, 465)
        Me.Απάντηση_2δTextBox.Name = "Απάντηση_2δTextBox"
        Me.Απάντηση_2δTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_2δTextBox.TabIndex = 46
        '
        'Έλεγχος_2δCheckBox
        '
        Me.Έλεγχος_2δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2δ", True))
        Me.Έλεγχος_2δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_2δCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_2δCheckBox.Location = New System.Drawing.Point(827, 491)
        Me.Έλεγχος_2δCheckBox.Name = "Έλεγχος_2δCheckBox"
        Me.Έλεγχος_2δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_2δCheckBox.TabIndex = 48
        Me.Έλεγχος_2δCheckBox.Text = "Check If True"
        Me.Έλεγχος_2δCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_3TextBox
        '
        Me.Ερώτηση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3TextBox.Location = New System.Drawing.Point(147, 551)
        Me.Ερώτηση_3TextBox.Multiline = True
        Me.Ερώτηση_3TextBox.Name = "Ερώτηση_3TextBox"
        Me.Ερώτηση_3TextBox.Size = New System.Drawing.Size(516, 42)
        Me.Ερώτηση_3TextBox.TabIndex = 50
        '
        'Απάντηση_3αTextBox
        '
        Me.Απάντηση_3αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3α", True))
        Me.Απάντηση_3αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3αTextBox.Location = New System.Drawing.Point(147, 606)
        Me.Απάντηση_3αTextBox.Name = "Απάντηση_3αTextBox"
        Me.Απάντηση_3αTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_3αTextBox.TabIndex = 52
        '
        'Έλεγχος_3αCheckBox
        '
        Me.Έλεγχος_3αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3α", True))
        Me.Έλεγχος_3αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3αCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3αCheckBox.Location = New System.Drawing.Point(147, 632)
        Me.Έλεγχος_3αCheckBox.Name = "Έλεγχος_3αCheckBox"
        Me.Έλεγχος_3αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3αCheckBox.TabIndex = 54
        Me.Έλεγχος_3αCheckBox.Text = "Check If True"
        Me.Έλεγχος_3αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3βTextBox
        '
        Me.Απάντηση_3βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3β", True))
        Me.Απάντηση_3βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3βTextBox.Location = New System.Drawing.Point(147, 662)
        Me.Απάντηση_3βTextBox.Name = "Απάντηση_3βTextBox"
        Me.Απάντηση_3βTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_3βTextBox.TabIndex = 56
        '
        'Έλεγχος_3βCheckBox
        '
        Me.Έλεγχος_3βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3β", True))
        Me.Έλεγχος_3βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3βCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3βCheckBox.Location = New System.Drawing.Point(147, 688)
        Me.Έλεγχος_3βCheckBox.Name = "Έλεγχος_3βCheckBox"
        Me.Έλεγχος_3βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3βCheckBox.TabIndex = 58
        Me.Έλεγχος_3βCheckBox.Text = "Check If True"
        Me.Έλεγχος_3βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3γTextBox
        '
        Me.Απάντηση_3γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3γ", True))
        Me.Απάντηση_3γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3γTextBox.Location = New System.Drawing.Point(147, 718)
        Me.Απάντηση_3γTextBox.Name = "Απάντηση_3γTextBox"
        Me.Απάντηση_3γTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_3γTextBox.TabIndex = 60
        '
        'Έλεγχος_3γCheckBox
        '
        Me.Έλεγχος_3γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3γ", True))
        Me.Έλεγχος_3γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3γCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3γCheckBox.Location = New System.Drawing.Point(147, 744)
        Me.Έλεγχος_3γCheckBox.Name = "Έλεγχος_3γCheckBox"
        Me.Έλεγχος_3γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3γCheckBox.TabIndex = 62
        Me.Έλεγχος_3γCheckBox.Text = "Check If True"
        Me.Έλεγχος_3γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_3δTextBox
        '
        Me.Απάντηση_3δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3δ", True))
        Me.Απάντηση_3δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3δTextBox.Location = New System.Drawing.Point(147, 774)
        Me.Απάντηση_3δTextBox.Name = "Απάντηση_3δTextBox"
        Me.Απάντηση_3δTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_3δTextBox.TabIndex = 64
        '
        'Έλεγχος_3δCheckBox
        '
        Me.Έλεγχος_3δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3δ", True))
        Me.Έλεγχος_3δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_3δCheckBox.ForeColor = System.Drawing.Color.Black
        Me.Έλεγχος_3δCheckBox.Location = New System.Drawing.Point(147, 800)
        Me.Έλεγχος_3δCheckBox.Name = "Έλεγχος_3δCheckBox"
        Me.Έλεγχος_3δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3δCheckBox.TabIndex = 66
        Me.Έλεγχος_3δCheckBox.Text = "Check If True"
        Me.Έλεγχος_3δCheckBox.UseVisualStyleBackColor = False
        '
        'Ερώτηση_4TextBox
        '
        Me.Ερώτηση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4TextBox.Location = New System.Drawing.Point(827, 551)
        Me.Ερώτηση_4TextBox.Multiline = True
        Me.Ερώτηση_4TextBox.Name = "Ερώτηση_4TextBox"
        Me.Ερώτηση_4TextBox.Size = New System.Drawing.Size(516, 42)
        Me.Ερώτηση_4TextBox.TabIndex = 68
        '
        'Απάντηση_4αTextBox
        '
        Me.Απάντηση_4αTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4α", True))
        Me.Απάντηση_4αTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4αTextBox.Location = New System.Drawing.Point(827, 606)
        Me.Απάντηση_4αTextBox.Name = "Απάντηση_4αTextBox"
        Me.Απάντηση_4αTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_4αTextBox.TabIndex = 70
        '
        'Έλεγχος_4αCheckBox
        '
        Me.Έλεγχος_4αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4α", True))
        Me.Έλεγχος_4αCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4αCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_4αCheckBox.Location = New System.Drawing.Point(827, 632)
        Me.Έλεγχος_4αCheckBox.Name = "Έλεγχος_4αCheckBox"
        Me.Έλεγχος_4αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4αCheckBox.TabIndex = 72
        Me.Έλεγχος_4αCheckBox.Text = "Check If True"
        Me.Έλεγχος_4αCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4βTextBox
        '
        Me.Απάντηση_4βTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4β", True))
        Me.Απάντηση_4βTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4βTextBox.Location = New System.Drawing.Point(827, 662)
        Me.Απάντηση_4βTextBox.Name = "Απάντηση_4βTextBox"
        Me.Απάντηση_4βTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_4βTextBox.TabIndex = 74
        '
        'Έλεγχος_4βCheckBox
        '
        Me.Έλεγχος_4βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4β", True))
        Me.Έλεγχος_4βCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4βCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_4βCheckBox.Location = New System.Drawing.Point(827, 688)
        Me.Έλεγχος_4βCheckBox.Name = "Έλεγχος_4βCheckBox"
        Me.Έλεγχος_4βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4βCheckBox.TabIndex = 76
        Me.Έλεγχος_4βCheckBox.Text = "Check If True"
        Me.Έλεγχος_4βCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4γTextBox
        '
        Me.Απάντηση_4γTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4γ", True))
        Me.Απάντηση_4γTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4γTextBox.Location = New System.Drawing.Point(827, 718)
        Me.Απάντηση_4γTextBox.Name = "Απάντηση_4γTextBox"
        Me.Απάντηση_4γTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_4γTextBox.TabIndex = 78
        '
        'Έλεγχος_4γCheckBox
        '
        Me.Έλεγχος_4γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4γ", True))
        Me.Έλεγχος_4γCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4γCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_4γCheckBox.Location = New System.Drawing.Point(827, 744)
        Me.Έλεγχος_4γCheckBox.Name = "Έλεγχος_4γCheckBox"
        Me.Έλεγχος_4γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4γCheckBox.TabIndex = 80
        Me.Έλεγχος_4γCheckBox.Text = "Check If True"
        Me.Έλεγχος_4γCheckBox.UseVisualStyleBackColor = False
        '
        'Απάντηση_4δTextBox
        '
        Me.Απάντηση_4δTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4δ", True))
        Me.Απάντηση_4δTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4δTextBox.Location = New System.Drawing.Point(827, 774)
        Me.Απάντηση_4δTextBox.Name = "Απάντηση_4δTextBox"
        Me.Απάντηση_4δTextBox.Size = New System.Drawing.Size(298, 21)
        Me.Απάντηση_4δTextBox.TabIndex = 82
        '
        'Έλεγχος_4δCheckBox
        '
        Me.Έλεγχος_4δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4δ", True))
        Me.Έλεγχος_4δCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Έλεγχος_4δCheckBox.ForeColor = System.Drawing.Color.White
        Me.Έλεγχος_4δCheckBox.Location = New System.Drawing.Point(827, 800)
        Me.Έλεγχος_4δCheckBox.Name = "Έλεγχος_4δCheckBox"
        Me.Έλεγχος_4δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4δCheckBox.TabIndex = 84
        Me.Έλεγχος_4δCheckBox.Text = "Check If True"
        Me.Έλεγχος_4δCheckBox.UseVisualStyleBackColor = False
        '
        'Ασκήσεις_επιλογής_του_σωστούDataGridView
        '
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.AutoGenerateColumns = False
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.BackgroundColor = System.Drawing.Color.Bisque
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn6, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewTextBoxColumn11, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewTextBoxColumn16, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewTextBoxColumn17, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewTextBoxColumn18, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewTextBoxColumn21, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewTextBoxColumn22, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewTextBoxColumn23, Me.DataGridViewCheckBoxColumn16})
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.AllowUserToAddRows = False
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.DataSource = Me.Ασκήσεις_επιλογής_του_σωστούBindingSource
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Location = New System.Drawing.Point(0, 903)
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Name = "Ασκήσεις_επιλογής_του_σωστούDataGridView"
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.Size = New System.Drawing.Size(1333, 220)
        Me.Ασκήσεις_επιλογής_του_σωστούDataGridView.TabIndex = 84
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός  ερώτησης"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Question"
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
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Απάντηση 1α"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Answer 1A"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Έλεγχος 1α"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Control 1A"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Απάντηση 1β"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Answer 1B"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Έλεγχος 1β"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Control 1B"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Απάντηση 1γ"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Answer 1C"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Έλεγχος 1γ"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Control 1C"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Απάντηση 1δ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Answer 1D"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Έλεγχος 1δ"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Control 1D"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Ερώτηση 2"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Question 2"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Απάντηση 2α"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Answer 2A"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "Έλεγχος 2α"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Control 2A"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Απάντηση 2β"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Answer 2B"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "Έλεγχος 2β"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Control 2B"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Απάντηση 2γ"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Answer 2C"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "Έλεγχος 2γ"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Control 2C"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Απάντηση 2δ"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Answer 2D"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "Έλεγχος 2δ"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Control 2D"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Ερώτηση 3"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Question 3"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Απάντηση 3α"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Answer 3A"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "Έλεγχος 3α"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "Control 3A"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Απάντηση 3β"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Answer 3B"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "Έλεγχος 3β"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "Control 3B"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Απάντηση 3γ"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Answer 3C"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "Έλεγχος 3γ"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Control 3C"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Απάντηση 3δ"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Answer 3D"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "Έλεγχος 3δ"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "Control 3D"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Ερώτηση 4"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Question 4"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Απάντηση 4α"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Answer 4A"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "Έλεγχος 4α"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "Control 4A"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "Απάντηση 4β"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Answer 4B"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "Έλεγχος 4β"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "Control 4B"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Απάντηση 4γ"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Answer 4C"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "Έλεγχος 4γ"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "Control 4C"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Απάντηση 4δ"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Answer 4D"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "Έλεγχος 4δ"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "Control 4D"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(827, 846)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 42)
        Me.Button2.TabIndex = 86
        Me.Button2.Text = "Save New Exercise"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(147, 61)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 42)
        Me.Button1.TabIndex = 85
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(147, 846)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(298, 42)
        Me.Button3.TabIndex = 87
        Me.Button3.Text = "Export Table to Excel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1119, 1142)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(157, 42)
        Me.Button4.TabIndex = 88
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Form13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Yellowair
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Ασκήσεις_επιλογής_του_σωστούDataGridView)
        Me.Controls.Add(ΕνότηταLabel11)
        Me.Controls.Add(Me.ΕνότηταTextBox1)
        Me.Controls.Add(ΟμάδαLabel11)
        Me.Controls.Add(Me.ΟμάδαTextBox1)
        Me.Controls.Add(Ερώτηση_1Label)
        Me.Controls.Add(Me.Ερώτηση_1TextBox)
        Me.Controls.Add(Απάντηση_1αLabel)
        Me.Controls.Add(Me.Απάντηση_1αTextBox)
        Me.Controls.Add(Έλεγχος_1αLabel)
        Me.Controls.Add(Me.Έλεγχος_1αCheckBox)
        Me.Controls.Add(Απάντηση_1βLabel)
        Me.Controls.Add(Me.Απάντηση_1βTextBox)
        Me.Controls.Add(Έλεγχος_1βLabel)
        Me.Controls.Add(Me.Έλεγχος_1βCheckBox)
        Me.Controls.Add(Απάντηση_1γLabel)
        Me.Controls.Add(Me.Απάντηση_1γTextBox)
        Me.Controls.Add(Έλεγχος_1γLabel)
        Me.Controls.Add(Me.Έλεγχος_1γCheckBox)
        Me.Controls.Add(Απάντηση_1δLabel)
        Me.Controls.Add(Me.Απάντηση_1δTextBox)
        Me.Controls.Add(Έλεγχος_1δLabel)
        Me.Controls.Add(Me.Έλεγχος_1δCheckBox)
        Me.Controls.Add(Ερώτηση_2Label)
        Me.Controls.Add(Me.Ερώτηση_2TextBox)
        Me.Controls.Add(Απάντηση_2αLabel)
        Me.Controls.Add(Me.Απάντηση_2αTextBox)
        Me.Controls.Add(Έλεγχος_2αLabel)
        Me.Controls.Add(Me.Έλεγχος_2αCheckBox)
        Me.Controls.Add(Απάντηση_2βLabel)
        Me.Controls.Add(Me.Απάντηση_2βTextBox)
        Me.Controls.Add(Έλεγχος_2βLabel)
        Me.Controls.Add(Me.Έλεγχος_2βCheckBox)
        Me.Controls.Add(Απάντηση_2γLabel)
        Me.Controls.Add(Me.Απάντηση_2γTextBox)
        Me.Controls.Add(Έλεγχος_2γLabel)
        Me.Controls.Add(Me.Έλεγχος_2γCheckBox)
        Me.Controls.Add(Απάντηση_2δLabel)
        Me.Controls.Add(Me.Απάντηση_2δTextBox)
        Me.Controls.Add(Έλεγχος_2δLabel)
        Me.Controls.Add(Me.Έλεγχος_2δCheckBox)
        Me.Controls.Add(Ερώτηση_3Label)
        Me.Controls.Add(Me.Ερώτηση_3TextBox)
        Me.Controls.Add(Απάντηση_3αLabel)
        Me.Controls.Add(Me.Απάντηση_3αTextBox)
        Me.Controls.Add(Έλεγχος_3αLabel)
        Me.Controls.Add(Me.Έλεγχος_3αCheckBox)
        Me.Controls.Add(Απάντηση_3βLabel)
        Me.Controls.Add(Me.Απάντηση_3βTextBox)
        Me.Controls.Add(Έλεγχος_3βLabel)
        Me.Controls.Add(Me.Έλεγχος_3βCheckBox)
        Me.Controls.Add(Απάντηση_3γLabel)
        Me.Controls.Add(Me.Απάντηση_3γTextBox)
        Me.Controls.Add(Έλεγχος_3γLabel)
        Me.Controls.Add(Me.Έλεγχος_3γCheckBox)
        Me.Controls.Add(Απάντηση_3δLabel)
        Me.Controls.Add(Me.Απάντηση_3δTextBox)
        Me.Controls.Add(Έλεγχος_3δLabel)
        Me.Controls.Add(Me.Έλεγχος_3δCheckBox)
        Me.Controls.Add(Ερώτηση_4Label)
        Me.Controls.Add(Me.Ερώτηση_4TextBox)
        Me.Controls.Add(Απάντηση_4αLabel)
        Me.Controls.Add(Me.Απάντηση_4αTextBox)
        Me.Controls.Add(Έλεγχος_4αLabel)
        Me.Controls.Add(Me.Έλεγχος_4αCheckBox)
        Me.Controls.Add(Απάντηση_4βLabel)
        Me.Controls.Add(Me.Απάντηση_4βTextBox)
        Me.Controls.Add(Έλεγχος_4βLabel)
        Me.Controls.Add(Me.Έλεγχος_4βCheckBox)
        Me.Controls.Add(Απάντηση_4γLabel)
        Me.Controls.Add(Me.Απάντηση_4γTextBox)
        Me.Controls.Add(Έλεγχος_4γLabel)
        Me.Controls.Add(Me.Έλεγχος_4γCheckBox)
        Me.Controls.Add(Απάντηση_4δLabel)
        Me.Controls.Add(Me.Απάντηση_4δTextBox)
        Me.Controls.Add(Έλεγχος_4δLabel)
        Me.Controls.Add(Me.Έλεγχος_4δCheckBox)
        Me.Controls.Add(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form13"
        Me.Text = "MULTIPLE CHOICE EXERCISES UPDATE "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_επιλογής_του_σωστούBindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΕνότηταTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ΟμάδαTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Ερώτηση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_1αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_1βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_1γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_1δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_1δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_2αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_2δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_2δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_3αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_3δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_3δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ερώτηση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_4αTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4βTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4γTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Απάντηση_4δTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Έλεγχος_4δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
