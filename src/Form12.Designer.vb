<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Dim Label11 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Ασκήσεις_επιλογής_του_σωστούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_επιλογής_του_σωστούTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.Έλεγχος_1αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_1βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_1γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_1δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_2δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_3δCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4αCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4βCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4γCheckBox = New System.Windows.Forms.CheckBox()
        Me.Έλεγχος_4δCheckBox = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Εισαγωγή_εξέτασηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕνότηταToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Επιλογή_σωστούLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1δLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2δLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3δLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4αLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4βLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4γLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4δLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label11.Location = New System.Drawing.Point(81, 205)
        Label11.Name = "ΕνότηταLabel"
        Label11.Size = New System.Drawing.Size(56, 15)
        Label11.TabIndex = 3
        Label11.Text = "Course:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label6.Location = New System.Drawing.Point(81, 231)
        Label6.Name = "ΟμάδαLabel"
        Label6.Size = New System.Drawing.Size(61, 15)
        Label6.TabIndex = 5
        Label6.Text = "Chapter:"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label7.ForeColor = System.Drawing.Color.Red
        Label7.Location = New System.Drawing.Point(39, 292)
        Label7.Name = "Ερώτηση_1Label"
        Label7.Size = New System.Drawing.Size(101, 20)
        Label7.TabIndex = 7
        Label7.Text = "Question 1:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label8.Location = New System.Drawing.Point(54, 378)
        Label8.Name = "Απάντηση_1αLabel"
        Label8.Size = New System.Drawing.Size(71, 13)
        Label8.TabIndex = 9
        Label8.Text = "Answer 1A:"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label9.Location = New System.Drawing.Point(54, 434)
        Label9.Name = "Απάντηση_1βLabel"
        Label9.Size = New System.Drawing.Size(71, 13)
        Label9.TabIndex = 13
        Label9.Text = "Answer 1B:"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = System.Drawing.Color.Transparent
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label10.Location = New System.Drawing.Point(54, 490)
        Label10.Name = "Απάντηση_1γLabel"
        Label10.Size = New System.Drawing.Size(71, 13)
        Label10.TabIndex = 17
        Label10.Text = "Answer 1C:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = System.Drawing.Color.Transparent
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label12.Location = New System.Drawing.Point(54, 546)
        Label12.Name = "Απάντηση_1δLabel"
        Label12.Size = New System.Drawing.Size(72, 13)
        Label12.TabIndex = 21
        Label12.Text = "Answer 1D:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = System.Drawing.Color.Transparent
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label13.ForeColor = System.Drawing.Color.Red
        Label13.Location = New System.Drawing.Point(711, 292)
        Label13.Name = "Ερώτηση_2Label"
        Label13.Size = New System.Drawing.Size(101, 20)
        Label13.TabIndex = 25
        Label13.Text = "Question 2:"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label14.Location = New System.Drawing.Point(729, 378)
        Label14.Name = "Απάντηση_2αLabel"
        Label14.Size = New System.Drawing.Size(71, 13)
        Label14.TabIndex = 27
        Label14.Text = "Answer 2A:"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label15.Location = New System.Drawing.Point(729, 434)
        Label15.Name = "Απάντηση_2βLabel"
        Label15.Size = New System.Drawing.Size(71, 13)
        Label15.TabIndex = 31
        Label15.Text = "Answer 2B:"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label16.Location = New System.Drawing.Point(729, 490)
        Label16.Name = "Απάντηση_2γLabel"
        Label16.Size = New System.Drawing.Size(71, 13)
        Label16.TabIndex = 35
        Label16.Text = "Answer 2C:"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label17.Location = New System.Drawing.Point(729, 546)
        Label17.Name = "Απάντηση_2δLabel"
        Label17.Size = New System.Drawing.Size(72, 13)
        Label17.TabIndex = 39
        Label17.Text = "Answer 2D:"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label18.ForeColor = System.Drawing.Color.Red
        Label18.Location = New System.Drawing.Point(39, 631)
        Label18.Name = "Ερώτηση_3Label"
        Label18.Size = New System.Drawing.Size(101, 20)
        Label18.TabIndex = 43
        Label18.Text = "Question 3:"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label19.Location = New System.Drawing.Point(53, 717)
        Label19.Name = "Απάντηση_3αLabel"
        Label19.Size = New System.Drawing.Size(71, 13)
        Label19.TabIndex = 45
        Label19.Text = "Answer 3A:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.Transparent
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label20.Location = New System.Drawing.Point(53, 773)
        Label20.Name = "Απάντηση_3βLabel"
        Label20.Size = New System.Drawing.Size(71, 13)
        Label20.TabIndex = 49
        Label20.Text = "Answer 3B:"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = System.Drawing.Color.Transparent
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label21.Location = New System.Drawing.Point(53, 829)
        Label21.Name = "Απάντηση_3γLabel"
        Label21.Size = New System.Drawing.Size(71, 13)
        Label21.TabIndex = 53
        Label21.Text = "Answer 3C:"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = System.Drawing.Color.Transparent
        Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label22.Location = New System.Drawing.Point(53, 885)
        Label22.Name = "Απάντηση_3δLabel"
        Label22.Size = New System.Drawing.Size(72, 13)
        Label22.TabIndex = 57
        Label22.Text = "Answer 3D:"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = System.Drawing.Color.Transparent
        Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label23.ForeColor = System.Drawing.Color.Red
        Label23.Location = New System.Drawing.Point(711, 631)
        Label23.Name = "Ερώτηση_4Label"
        Label23.Size = New System.Drawing.Size(101, 20)
        Label23.TabIndex = 61
        Label23.Text = "Question 4:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = System.Drawing.Color.Transparent
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label24.ForeColor = System.Drawing.Color.Maroon
        Label24.Location = New System.Drawing.Point(728, 717)
        Label24.Name = "Απάντηση_4αLabel"
        Label24.Size = New System.Drawing.Size(71, 13)
        Label24.TabIndex = 63
        Label24.Text = "Answer 4A:"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.Color.Transparent
        Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label25.ForeColor = System.Drawing.Color.Maroon
        Label25.Location = New System.Drawing.Point(728, 773)
        Label25.Name = "Απάντηση_4βLabel"
        Label25.Size = New System.Drawing.Size(71, 13)
        Label25.TabIndex = 67
        Label25.Text = "Answer 4B:"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = System.Drawing.Color.Transparent
        Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label26.ForeColor = System.Drawing.Color.Maroon
        Label26.Location = New System.Drawing.Point(728, 829)
        Label26.Name = "Απάντηση_4γLabel"
        Label26.Size = New System.Drawing.Size(71, 13)
        Label26.TabIndex = 71
        Label26.Text = "Answer 4C:"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label27.ForeColor = System.Drawing.Color.Maroon
        Label27.Location = New System.Drawing.Point(728, 885)
        Label27.Name = "Απάντηση_4δLabel"
        Label27.Size = New System.Drawing.Size(72, 13)
        Label27.TabIndex = 75
        Label27.Text = "Answer 4D:"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.BackColor = System.Drawing.Color.Transparent
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label29.Location = New System.Drawing.Point(395, 148)
        Label29.Name = "Κωδικός_μαθητήLabel"
        Label29.Size = New System.Drawing.Size(78, 15)
        Label29.TabIndex = 86
        Label29.Text = "ID Student:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label5.Location = New System.Drawing.Point(395, 178)
        Label5.Name = "ΕπώνυμοLabel"
        Label5.Size = New System.Drawing.Size(69, 15)
        Label5.TabIndex = 88
        Label5.Text = "Surname:"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = System.Drawing.Color.Transparent
        Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label28.Location = New System.Drawing.Point(395, 204)
        Label28.Name = "ΌνομαLabel"
        Label28.Size = New System.Drawing.Size(49, 15)
        Label28.TabIndex = 90
        Label28.Text = "Name:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label4.Location = New System.Drawing.Point(395, 231)
        Label4.Name = "ΗμερομηνίαLabel"
        Label4.Size = New System.Drawing.Size(41, 15)
        Label4.TabIndex = 92
        Label4.Text = "Date:"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = System.Drawing.Color.Transparent
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label30.Location = New System.Drawing.Point(971, 217)
        Label30.Name = "Επιλογή_σωστούLabel"
        Label30.Size = New System.Drawing.Size(61, 20)
        Label30.TabIndex = 98
        Label30.Text = "Score:"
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'Έλεγχος_1αCheckBox
        '
        Me.Έλεγχος_1αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1α", True))
        Me.Έλεγχος_1αCheckBox.Location = New System.Drawing.Point(509, 378)
        Me.Έλεγχος_1αCheckBox.Name = "Έλεγχος_1αCheckBox"
        Me.Έλεγχος_1αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1αCheckBox.TabIndex = 12
        Me.Έλεγχος_1αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_1βCheckBox
        '
        Me.Έλεγχος_1βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1β", True))
        Me.Έλεγχος_1βCheckBox.Location = New System.Drawing.Point(509, 434)
        Me.Έλεγχος_1βCheckBox.Name = "Έλεγχος_1βCheckBox"
        Me.Έλεγχος_1βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1βCheckBox.TabIndex = 16
        Me.Έλεγχος_1βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_1γCheckBox
        '
        Me.Έλεγχος_1γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1γ", True))
        Me.Έλεγχος_1γCheckBox.Location = New System.Drawing.Point(509, 490)
        Me.Έλεγχος_1γCheckBox.Name = "Έλεγχος_1γCheckBox"
        Me.Έλεγχος_1γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1γCheckBox.TabIndex = 20
        Me.Έλεγχος_1γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_1δCheckBox
        '
        Me.Έλεγχος_1δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_1δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 1δ", True))
        Me.Έλεγχος_1δCheckBox.Location = New System.Drawing.Point(509, 546)
        Me.Έλεγχος_1δCheckBox.Name = "Έλεγχος_1δCheckBox"
        Me.Έλεγχος_1δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_1δCheckBox.TabIndex = 24
        Me.Έλεγχος_1δCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2αCheckBox
        '
        Me.Έλεγχος_2αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2α", True))
        Me.Έλεγχος_2αCheckBox.Location = New System.Drawing.Point(1190, 378)
        Me.Έλεγχος_2αCheckBox.Name = "Έλεγχος_2αCheckBox"
        Me.Έλεγχος_2αCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2αCheckBox.TabIndex = 30
        Me.Έλεγχος_2αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2βCheckBox
        '
        Me.Έλεγχος_2βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2β", True))
        Me.Έλεγχος_2βCheckBox.Location = New System.Drawing.Point(1190, 434)
        Me.Έλεγχος_2βCheckBox.Name = "Έλεγχος_2βCheckBox"
        Me.Έλεγχος_2βCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2βCheckBox.TabIndex = 34
        Me.Έλεγχος_2βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2γCheckBox
        '
        Me.Έλεγχος_2γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2γ", True))
        Me.Έλεγχος_2γCheckBox.Location = New System.Drawing.Point(1190, 490)
        Me.Έλεγχος_2γCheckBox.Name = "Έλεγχος_2γCheckBox"
        Me.Έλεγχος_2γCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2γCheckBox.TabIndex = 38
        Me.Έλεγχος_2γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_2δCheckBox
        '
        Me.Έλεγχος_2δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_2δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 2δ", True))
        Me.Έλεγχος_2δCheckBox.Location = New System.Drawing.Point(1190, 546)
        Me.Έλεγχος_2δCheckBox.Name = "Έλεγχος_2δCheckBox"
        Me.Έλεγχος_2δCheckBox.Size = New System.Drawing.Size(107, 24)
        Me.Έλεγχος_2δCheckBox.TabIndex = 42
        Me.Έλεγχος_2δCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3αCheckBox
        '
        Me.Έλεγχος_3αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3α", True))
        Me.Έλεγχος_3αCheckBox.Location = New System.Drawing.Point(509, 717)
        Me.Έλεγχος_3αCheckBox.Name = "Έλεγχος_3αCheckBox"
        Me.Έλεγχος_3αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3αCheckBox.TabIndex = 48
        Me.Έλεγχος_3αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3βCheckBox
        '
        Me.Έλεγχος_3βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3β", True))
        Me.Έλεγχος_3βCheckBox.Location = New System.Drawing.Point(509, 773)
        Me.Έλεγχος_3βCheckBox.Name = "Έλεγχος_3βCheckBox"
        Me.Έλεγχος_3βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3βCheckBox.TabIndex = 52
        Me.Έλεγχος_3βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3γCheckBox
        '
        Me.Έλεγχος_3γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3γ", True))
        Me.Έλεγχος_3γCheckBox.Location = New System.Drawing.Point(509, 829)
        Me.Έλεγχος_3γCheckBox.Name = "Έλεγχος_3γCheckBox"
        Me.Έλεγχος_3γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3γCheckBox.TabIndex = 56
        Me.Έλεγχος_3γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_3δCheckBox
        '
        Me.Έλεγχος_3δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_3δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 3δ", True))
        Me.Έλεγχος_3δCheckBox.Location = New System.Drawing.Point(509, 885)
        Me.Έλεγχος_3δCheckBox.Name = "Έλεγχος_3δCheckBox"
        Me.Έλεγχος_3δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_3δCheckBox.TabIndex = 60
        Me.Έλεγχος_3δCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4αCheckBox
        '
        Me.Έλεγχος_4αCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4αCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4α", True))
        Me.Έλεγχος_4αCheckBox.Location = New System.Drawing.Point(1190, 717)
        Me.Έλεγχος_4αCheckBox.Name = "Έλεγχος_4αCheckBox"
        Me.Έλεγχος_4αCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4αCheckBox.TabIndex = 66
        Me.Έλεγχος_4αCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4βCheckBox
        '
        Me.Έλεγχος_4βCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4βCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4β", True))
        Me.Έλεγχος_4βCheckBox.Location = New System.Drawing.Point(1190, 773)
        Me.Έλεγχος_4βCheckBox.Name = "Έλεγχος_4βCheckBox"
        Me.Έλεγχος_4βCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4βCheckBox.TabIndex = 70
        Me.Έλεγχος_4βCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4γCheckBox
        '
        Me.Έλεγχος_4γCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4γCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4γ", True))
        Me.Έλεγχος_4γCheckBox.Location = New System.Drawing.Point(1190, 829)
        Me.Έλεγχος_4γCheckBox.Name = "Έλεγχος_4γCheckBox"
        Me.Έλεγχος_4γCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4γCheckBox.TabIndex = 74
        Me.Έλεγχος_4γCheckBox.UseVisualStyleBackColor = False
        '
        'Έλεγχος_4δCheckBox
        '
        Me.Έλεγχος_4δCheckBox.BackColor = System.Drawing.Color.Transparent
        Me.Έλεγχος_4δCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Έλεγχος 4δ", True))
        Me.Έλεγχος_4δCheckBox.Location = New System.Drawing.Point(1190, 885)
        Me.Έλεγχος_4δCheckBox.Name = "Έλεγχος_4δCheckBox"
        Me.Έλεγχος_4δCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Έλεγχος_4δCheckBox.TabIndex = 78
        Me.Έλεγχος_4δCheckBox.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(452, 365)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(37, 219)
        Me.GroupBox1.TabIndex = 79
        Me.GroupBox1.TabStop = False
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(14, 187)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(14, 131)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(14, 75)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(14, 19)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 3
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(14, 75)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton6.TabIndex = 2
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(14, 131)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 0
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(14, 187)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Location = New System.Drawing.Point(1133, 365)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(40, 219)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(14, 21)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton9.TabIndex = 3
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(14, 77)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton10.TabIndex = 2
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(14, 131)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton11.TabIndex = 0
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(14, 187)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.RadioButton9)
        Me.GroupBox3.Controls.Add(Me.RadioButton10)
        Me.GroupBox3.Controls.Add(Me.RadioButton12)
        Me.GroupBox3.Controls.Add(Me.RadioButton11)
        Me.GroupBox3.Location = New System.Drawing.Point(452, 703)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(37, 219)
        Me.GroupBox3.TabIndex = 81
        Me.GroupBox3.TabStop = False
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(14, 21)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton13.TabIndex = 3
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(14, 77)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton14.TabIndex = 2
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(14, 133)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton15.TabIndex = 0
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(14, 189)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton16.TabIndex = 1
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.RadioButton13)
        Me.GroupBox4.Controls.Add(Me.RadioButton14)
        Me.GroupBox4.Controls.Add(Me.RadioButton16)
        Me.GroupBox4.Controls.Add(Me.RadioButton15)
        Me.GroupBox4.Location = New System.Drawing.Point(1133, 703)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(37, 219)
        Me.GroupBox4.TabIndex = 82
        Me.GroupBox4.TabStop = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(927, 80)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(284, 44)
        Me.Button2.TabIndex = 84
        Me.Button2.Text = "Save New Examination"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(441, 80)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(292, 44)
        Me.Button1.TabIndex = 83
        Me.Button1.Text = "Insert New Examination"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        Me.Κωδικός_μαθητήTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(483, 145)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(98, 21)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 87
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(483, 175)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(264, 21)
        Me.ΕπώνυμοTextBox.TabIndex = 89
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(483, 201)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(264, 21)
        Me.ΌνομαTextBox.TabIndex = 91
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.CalendarTitleBackColor = System.Drawing.SystemColors.ControlText
        Me.ΗμερομηνίαDateTimePicker.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(483, 227)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(264, 21)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 93
        '
        'Εισαγωγή_εξέτασηςBindingNavigator
        '
        Me.Εισαγωγή_εξέτασηςBindingNavigator.AddNewItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.BindingSource = Me.Εισαγωγή_εξέτασηςBindingSource
        Me.Εισαγωγή_εξέτασηςBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.DeleteItem = Nothing
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Name = "Εισαγωγή_εξέτασηςBindingNavigator"
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1337, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 100
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'Επιλογή_ενότητας_ομάδαςToolStrip
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel, Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripLabel, Me.ΟμάδαToolStripTextBox, Me.Επιλογή_ενότητας_ομάδαςToolStripButton})
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Name = "Επιλογή_ενότητας_ομάδαςToolStrip"
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Size = New System.Drawing.Size(1337, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.TabIndex = 101
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Text = "Επιλογή_ενότητας_ομάδαςToolStrip"
        '
        'ΕνότηταToolStripLabel
        '
        Me.ΕνότηταToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel.Name = "ΕνότηταToolStripLabel"
        Me.ΕνότηταToolStripLabel.Size = New System.Drawing.Size(53, 22)
        Me.ΕνότηταToolStripLabel.Text = "Course:"
        '
        'ΕνότηταToolStripTextBox
        '
        Me.ΕνότηταToolStripTextBox.Name = "ΕνότηταToolStripTextBox"
        Me.ΕνότηταToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ΟμάδαToolStripLabel
        '
        Me.ΟμάδαToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΟμάδαToolStripLabel.Name = "ΟμάδαToolStripLabel"
        Me.ΟμάδαToolStripLabel.Size = New System.Drawing.Size(61, 22)
        Me.ΟμάδαToolStripLabel.Text = "Chapter:"
        '
        'ΟμάδαToolStripTextBox
        '
        Me.ΟμάδαToolStripTextBox.Name = "ΟμάδαToolStripTextBox"
        Me.ΟμάδαToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        KeepDesignedWidth(Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripTextBox)
        '
        'Επιλογή_ενότητας_ομάδαςToolStripButton
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.BackColor = System.Drawing.Color.Red
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Font = New System.Drawing.Font("Segoe UI", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(174, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Select Course and Chapter"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1098, 217)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "% Percent"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Button3)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Red
        Me.GroupBox5.Location = New System.Drawing.Point(38, 65)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(265, 120)
        Me.GroupBox5.TabIndex = 103
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Timer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(162, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "sec"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(19, 51)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "START"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.Location = New System.Drawing.Point(19, 86)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(137, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Change Time"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(100, 51)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "STOP"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.Location = New System.Drawing.Point(113, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "sec"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(181, 51)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "REFRESH"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(15, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 24)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "TIMER:"
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(1175, 957)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(138, 41)
        Me.Button7.TabIndex = 104
        Me.Button7.Text = "Exit"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Επιλογή_σωστούLabel2
        '
        Me.Επιλογή_σωστούLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.Επιλογή_σωστούLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Επιλογή_σωστούLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επιλογή σωστού", True))
        Me.Επιλογή_σωστούLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_σωστούLabel2.ForeColor = System.Drawing.Color.Red
        Me.Επιλογή_σωστούLabel2.Location = New System.Drawing.Point(1038, 216)
        Me.Επιλογή_σωστούLabel2.Name = "Επιλογή_σωστούLabel2"
        Me.Επιλογή_σωστούLabel2.Size = New System.Drawing.Size(54, 27)
        Me.Επιλογή_σωστούLabel2.TabIndex = 105
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(143, 203)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel2.TabIndex = 106
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(143, 230)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel2.TabIndex = 107
        '
        'Ερώτηση_1Label2
        '
        Me.Ερώτηση_1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_1Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_1Label2.Location = New System.Drawing.Point(140, 292)
        Me.Ερώτηση_1Label2.Name = "Ερώτηση_1Label2"
        Me.Ερώτηση_1Label2.Size = New System.Drawing.Size(506, 61)
        Me.Ερώτηση_1Label2.TabIndex = 108
        '
        'Ερώτηση_2Label2
        '
        Me.Ερώτηση_2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_2Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_2Label2.Location = New System.Drawing.Point(816, 292)
        Me.Ερώτηση_2Label2.Name = "Ερώτηση_2Label2"
        Me.Ερώτηση_2Label2.Size = New System.Drawing.Size(506, 61)
        Me.Ερώτηση_2Label2.TabIndex = 109
        '
        'Ερώτηση_4Label2
        '
        Me.Ερώτηση_4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_4Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_4Label2.Location = New System.Drawing.Point(816, 631)
        Me.Ερώτηση_4Label2.Name = "Ερώτηση_4Label2"
        Me.Ερώτηση_4Label2.Size = New System.Drawing.Size(506, 61)
        Me.Ερώτηση_4Label2.TabIndex = 110
        '
        'Ερώτηση_3Label2
        '
        Me.Ερώτηση_3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Ερώτηση_3Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_3Label2.Location = New System.Drawing.Point(140, 631)
        Me.Ερώτηση_3Label2.Name = "Ερώτηση_3Label2"
        Me.Ερώτηση_3Label2.Size = New System.Drawing.Size(506, 61)
        Me.Ερώτηση_3Label2.TabIndex = 111
        '
        'Απάντηση_1αLabel2
        '
        Me.Απάντηση_1αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1α", True))
        Me.Απάντηση_1αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1αLabel2.Location = New System.Drawing.Point(140, 375)
        Me.Απάντηση_1αLabel2.Name = "Απάντηση_1αLabel2"
        Me.Απάντηση_1αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1αLabel2.TabIndex = 112
        '
        'Απάντηση_1βLabel2
        '
        Me.Απάντηση_1βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1β", True))
        Me.Απάντηση_1βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1βLabel2.Location = New System.Drawing.Point(140, 431)
        Me.Απάντηση_1βLabel2.Name = "Απάντηση_1βLabel2"
        Me.Απάντηση_1βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1βLabel2.TabIndex = 113
        '
        'Απάντηση_1γLabel2
        '
        Me.Απάντηση_1γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1γ", True))
        Me.Απάντηση_1γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1γLabel2.Location = New System.Drawing.Point(140, 487)
        Me.Απάντηση_1γLabel2.Name = "Απάντηση_1γLabel2"
        Me.Απάντηση_1γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1γLabel2.TabIndex = 114
        '
        'Απάντηση_1δLabel2
        '
        Me.Απάντηση_1δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 1δ", True))
        Me.Απάντηση_1δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_1δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_1δLabel2.Location = New System.Drawing.Point(140, 543)
        Me.Απάντηση_1δLabel2.Name = "Απάντηση_1δLabel2"
        Me.Απάντηση_1δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_1δLabel2.TabIndex = 115
        '
        'Απάντηση_2αLabel2
        '
        Me.Απάντηση_2αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2α", True))
        Me.Απάντηση_2αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2αLabel2.Location = New System.Drawing.Point(816, 375)
        Me.Απάντηση_2αLabel2.Name = "Απάντηση_2αLabel2"
        Me.Απάντηση_2αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2αLabel2.TabIndex = 116
        '
        'Απάντηση_2βLabel2
        '
        Me.Απάντηση_2βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2β", True))
        Me.Απάντηση_2βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2βLabel2.Location = New System.Drawing.Point(816, 431)
        Me.Απάντηση_2βLabel2.Name = "Απάντηση_2βLabel2"
        Me.Απάντηση_2βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2βLabel2.TabIndex = 117
        '
        'Απάντηση_2γLabel2
        '
        Me.Απάντηση_2γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2γ", True))
        Me.Απάντηση_2γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2γLabel2.Location = New System.Drawing.Point(816, 487)
        Me.Απάντηση_2γLabel2.Name = "Απάντηση_2γLabel2"
        Me.Απάντηση_2γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2γLabel2.TabIndex = 118
        '
        'Απάντηση_2δLabel2
        '
        Me.Απάντηση_2δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 2δ", True))
        Me.Απάντηση_2δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_2δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_2δLabel2.Location = New System.Drawing.Point(816, 543)
        Me.Απάντηση_2δLabel2.Name = "Απάντηση_2δLabel2"
        Me.Απάντηση_2δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_2δLabel2.TabIndex = 119
        '
        'Απάντηση_3αLabel2
        '
        Me.Απάντηση_3αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3α", True))
        Me.Απάντηση_3αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3αLabel2.Location = New System.Drawing.Point(140, 713)
        Me.Απάντηση_3αLabel2.Name = "Απάντηση_3αLabel2"
        Me.Απάντηση_3αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3αLabel2.TabIndex = 120
        '
        'Απάντηση_3βLabel2
        '
        Me.Απάντηση_3βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3β", True))
        Me.Απάντηση_3βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3βLabel2.Location = New System.Drawing.Point(140, 769)
        Me.Απάντηση_3βLabel2.Name = "Απάντηση_3βLabel2"
        Me.Απάντηση_3βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3βLabel2.TabIndex = 121
        '
        'Απάντηση_3γLabel2
        '
        Me.Απάντηση_3γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3γ", True))
        Me.Απάντηση_3γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3γLabel2.Location = New System.Drawing.Point(140, 825)
        Me.Απάντηση_3γLabel2.Name = "Απάντηση_3γLabel2"
        Me.Απάντηση_3γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3γLabel2.TabIndex = 122
        '
        'Απάντηση_3δLabel2
        '
        Me.Απάντηση_3δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 3δ", True))
        Me.Απάντηση_3δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_3δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_3δLabel2.Location = New System.Drawing.Point(140, 881)
        Me.Απάντηση_3δLabel2.Name = "Απάντηση_3δLabel2"
        Me.Απάντηση_3δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_3δLabel2.TabIndex = 123
        '
        'Απάντηση_4αLabel2
        '
        Me.Απάντηση_4αLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4αLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4α", True))
        Me.Απάντηση_4αLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4αLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4αLabel2.Location = New System.Drawing.Point(816, 714)
        Me.Απάντηση_4αLabel2.Name = "Απάντηση_4αLabel2"
        Me.Απάντηση_4αLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4αLabel2.TabIndex = 124
        '
        'Απάντηση_4βLabel2
        '
        Me.Απάντηση_4βLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4βLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4β", True))
        Me.Απάντηση_4βLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4βLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4βLabel2.Location = New System.Drawing.Point(816, 770)
        Me.Απάντηση_4βLabel2.Name = "Απάντηση_4βLabel2"
        Me.Απάντηση_4βLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4βLabel2.TabIndex = 125
        '
        'Απάντηση_4γLabel2
        '
        Me.Απάντηση_4γLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4γLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4γ", True))
        Me.Απάντηση_4γLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4γLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4γLabel2.Location = New System.Drawing.Point(816, 827)
        Me.Απάντηση_4γLabel2.Name = "Απάντηση_4γLabel2"
        Me.Απάντηση_4γLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4γLabel2.TabIndex = 126
        '
        'Απάντηση_4δLabel2
        '
        Me.Απάντηση_4δLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4δLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, "Απάντηση 4δ", True))
        Me.Απάντηση_4δLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_4δLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_4δLabel2.Location = New System.Drawing.Point(816, 882)
        Me.Απάντηση_4δLabel2.Name = "Απάντηση_4δLabel2"
        Me.Απάντηση_4δLabel2.Size = New System.Drawing.Size(299, 41)
        Me.Απάντηση_4δLabel2.TabIndex = 127
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.AutoSize = True
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(966, 147)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(61, 13)
        Me.ΕνότηταLabel1.TabIndex = 127
        Me.ΕνότηταLabel1.Text = "Ενότητα:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(1027, 147)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel3.TabIndex = 128
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.AutoSize = True
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel1.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(966, 178)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(49, 13)
        Me.ΟμάδαLabel1.TabIndex = 128
        Me.ΟμάδαLabel1.Text = "Ομάδα:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel3.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(1027, 178)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel3.TabIndex = 129
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Sun1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.ΟμάδαLabel1)
        Me.Controls.Add(Me.ΟμάδαLabel3)
        Me.Controls.Add(Me.ΕνότηταLabel1)
        Me.Controls.Add(Me.ΕνότηταLabel3)
        Me.Controls.Add(Me.Απάντηση_4δLabel2)
        Me.Controls.Add(Me.Απάντηση_4γLabel2)
        Me.Controls.Add(Me.Απάντηση_4βLabel2)
        Me.Controls.Add(Me.Απάντηση_4αLabel2)
        Me.Controls.Add(Me.Απάντηση_3δLabel2)
        Me.Controls.Add(Me.Απάντηση_3γLabel2)
        Me.Controls.Add(Me.Απάντηση_3βLabel2)
        Me.Controls.Add(Me.Απάντηση_3αLabel2)
        Me.Controls.Add(Me.Απάντηση_2δLabel2)
        Me.Controls.Add(Me.Απάντηση_2γLabel2)
        Me.Controls.Add(Me.Απάντηση_2βLabel2)
        Me.Controls.Add(Me.Απάντηση_2αLabel2)
        Me.Controls.Add(Me.Απάντηση_1δLabel2)
        Me.Controls.Add(Me.Απάντηση_1γLabel2)
        Me.Controls.Add(Me.Απάντηση_1βLabel2)
        Me.Controls.Add(Me.Απάντηση_1αLabel2)
        Me.Controls.Add(Me.Ερώτηση_3Label2)
        Me.Controls.Add(Me.Ερώτηση_4Label2)
        Me.Controls.Add(Me.Ερώτηση_2Label2)
        Me.Controls.Add(Me.Ερώτηση_1Label2)
        Me.Controls.Add(Me.ΟμάδαLabel2)
        Me.Controls.Add(Me.ΕνότηταLabel2)
        Me.Controls.Add(Me.Επιλογή_σωστούLabel2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Επιλογή_ενότητας_ομάδαςToolStrip)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.Controls.Add(Label29)
        Me.Controls.Add(Me.Κωδικός_μαθητήTextBox)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.ΕπώνυμοTextBox)
        Me.Controls.Add(Label28)
        Me.Controls.Add(Me.ΌνομαTextBox)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.ΗμερομηνίαDateTimePicker)
        Me.Controls.Add(Label30)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.Έλεγχος_1αCheckBox)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Me.Έλεγχος_1βCheckBox)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Me.Έλεγχος_1γCheckBox)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.Έλεγχος_1δCheckBox)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Me.Έλεγχος_2αCheckBox)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Me.Έλεγχος_2βCheckBox)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Me.Έλεγχος_2γCheckBox)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.Έλεγχος_2δCheckBox)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.Έλεγχος_3αCheckBox)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Me.Έλεγχος_3βCheckBox)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Me.Έλεγχος_3γCheckBox)
        Me.Controls.Add(Label22)
        Me.Controls.Add(Me.Έλεγχος_3δCheckBox)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Me.Έλεγχος_4αCheckBox)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Me.Έλεγχος_4βCheckBox)
        Me.Controls.Add(Label26)
        Me.Controls.Add(Me.Έλεγχος_4γCheckBox)
        Me.Controls.Add(Label27)
        Me.Controls.Add(Me.Έλεγχος_4δCheckBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form12"
        Me.Text = "MULTIPLE CHOICE EXAMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_επιλογής_του_σωστούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.ResumeLayout(False)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_επιλογής_του_σωστούTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_επιλογής_του_σωστούTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents Έλεγχος_1αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_1βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_1γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_1δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_2δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_3δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4αCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4βCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4γCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Έλεγχος_4δCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Κωδικός_μαθητήTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕπώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΌνομαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΗμερομηνίαDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Εισαγωγή_εξέτασηςBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕνότηταToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕνότηταToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
End Class
