<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
 Partial Class Form14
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
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form14))
        Me.ΕνότηταLabel = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label = New System.Windows.Forms.Label()
        Me.Απάντηση_1Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label = New System.Windows.Forms.Label()
        Me.Απάντηση_2Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label = New System.Windows.Forms.Label()
        Me.Απάντηση_3Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label = New System.Windows.Forms.Label()
        Me.Απάντηση_4Label = New System.Windows.Forms.Label()
        Me.Ερώτηση_5Label = New System.Windows.Forms.Label()
        Me.Απάντηση_5Label = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_συμπλήρωσης_κενούTableAdapter()
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Κωδικός_μαθητήTextBox = New System.Windows.Forms.TextBox()
        Me.ΕπώνυμοTextBox = New System.Windows.Forms.TextBox()
        Me.ΌνομαTextBox = New System.Windows.Forms.TextBox()
        Me.ΗμερομηνίαDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ΕνότηταToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΕνότηταToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.ΟμάδαToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ΟμάδαToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Συμπλήρωση_κενούLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_1Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_2Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_3Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_4Label2 = New System.Windows.Forms.Label()
        Me.Ερώτηση_5Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_1Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_2Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_3Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_4Label2 = New System.Windows.Forms.Label()
        Me.Απάντηση_5Label2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(531, 175)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(83, 16)
        Κωδικός_μαθητήLabel.TabIndex = 110
        Κωδικός_μαθητήLabel.Text = "ID Student:"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Location = New System.Drawing.Point(531, 203)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(73, 16)
        ΕπώνυμοLabel.TabIndex = 112
        ΕπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Location = New System.Drawing.Point(531, 231)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(53, 16)
        ΌνομαLabel.TabIndex = 114
        ΌνομαLabel.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel.AutoSize = True
        ΗμερομηνίαLabel.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel.Location = New System.Drawing.Point(531, 260)
        ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel.Size = New System.Drawing.Size(45, 16)
        ΗμερομηνίαLabel.TabIndex = 116
        ΗμερομηνίαLabel.Text = "Date:"
        '
        'ΕνότηταLabel
        '
        Me.ΕνότηταLabel.AutoSize = True
        Me.ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel.Location = New System.Drawing.Point(105, 240)
        Me.ΕνότηταLabel.Name = "ΕνότηταLabel"
        Me.ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel.TabIndex = 127
        Me.ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        Me.ΟμάδαLabel.AutoSize = True
        Me.ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel.Location = New System.Drawing.Point(105, 268)
        Me.ΟμάδαLabel.Name = "ΟμάδαLabel"
        Me.ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel.TabIndex = 129
        Me.ΟμάδαLabel.Text = "Chapter:"
        '
        'Ερώτηση_1Label
        '
        Me.Ερώτηση_1Label.AutoSize = True
        Me.Ερώτηση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_1Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_1Label.Location = New System.Drawing.Point(61, 332)
        Me.Ερώτηση_1Label.Name = "Ερώτηση_1Label"
        Me.Ερώτηση_1Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_1Label.TabIndex = 131
        Me.Ερώτηση_1Label.Text = "Question 1:"
        '
        'Απάντηση_1Label
        '
        Me.Απάντηση_1Label.AutoSize = True
        Me.Απάντηση_1Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_1Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_1Label.Location = New System.Drawing.Point(688, 381)
        Me.Απάντηση_1Label.Name = "Απάντηση_1Label"
        Me.Απάντηση_1Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_1Label.TabIndex = 133
        Me.Απάντηση_1Label.Text = "Answer 1:"
        '
        'Ερώτηση_2Label
        '
        Me.Ερώτηση_2Label.AutoSize = True
        Me.Ερώτηση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_2Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_2Label.Location = New System.Drawing.Point(61, 436)
        Me.Ερώτηση_2Label.Name = "Ερώτηση_2Label"
        Me.Ερώτηση_2Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_2Label.TabIndex = 135
        Me.Ερώτηση_2Label.Text = "Question 2:"
        '
        'Απάντηση_2Label
        '
        Me.Απάντηση_2Label.AutoSize = True
        Me.Απάντηση_2Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_2Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_2Label.Location = New System.Drawing.Point(688, 486)
        Me.Απάντηση_2Label.Name = "Απάντηση_2Label"
        Me.Απάντηση_2Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_2Label.TabIndex = 137
        Me.Απάντηση_2Label.Text = "Answer 2:"
        '
        'Ερώτηση_3Label
        '
        Me.Ερώτηση_3Label.AutoSize = True
        Me.Ερώτηση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_3Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_3Label.Location = New System.Drawing.Point(61, 540)
        Me.Ερώτηση_3Label.Name = "Ερώτηση_3Label"
        Me.Ερώτηση_3Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_3Label.TabIndex = 139
        Me.Ερώτηση_3Label.Text = "Question 3:"
        '
        'Απάντηση_3Label
        '
        Me.Απάντηση_3Label.AutoSize = True
        Me.Απάντηση_3Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_3Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_3Label.Location = New System.Drawing.Point(688, 589)
        Me.Απάντηση_3Label.Name = "Απάντηση_3Label"
        Me.Απάντηση_3Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_3Label.TabIndex = 141
        Me.Απάντηση_3Label.Text = "Answer 3:"
        '
        'Ερώτηση_4Label
        '
        Me.Ερώτηση_4Label.AutoSize = True
        Me.Ερώτηση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_4Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_4Label.Location = New System.Drawing.Point(61, 644)
        Me.Ερώτηση_4Label.Name = "Ερώτηση_4Label"
        Me.Ερώτηση_4Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_4Label.TabIndex = 143
        Me.Ερώτηση_4Label.Text = "Question 4:"
        '
        'Απάντηση_4Label
        '
        Me.Απάντηση_4Label.AutoSize = True
        Me.Απάντηση_4Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_4Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_4Label.Location = New System.Drawing.Point(688, 695)
        Me.Απάντηση_4Label.Name = "Απάντηση_4Label"
        Me.Απάντηση_4Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_4Label.TabIndex = 145
        Me.Απάντηση_4Label.Text = "Answer 4:"
        '
        'Ερώτηση_5Label
        '
        Me.Ερώτηση_5Label.AutoSize = True
        Me.Ερώτηση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Ερώτηση_5Label.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_5Label.Location = New System.Drawing.Point(61, 748)
        Me.Ερώτηση_5Label.Name = "Ερώτηση_5Label"
        Me.Ερώτηση_5Label.Size = New System.Drawing.Size(85, 16)
        Me.Ερώτηση_5Label.TabIndex = 147
        Me.Ερώτηση_5Label.Text = "Question 5:"
        '
        'Απάντηση_5Label
        '
        Me.Απάντηση_5Label.AutoSize = True
        Me.Απάντηση_5Label.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_5Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_5Label.Location = New System.Drawing.Point(688, 801)
        Me.Απάντηση_5Label.Name = "Απάντηση_5Label"
        Me.Απάντηση_5Label.Size = New System.Drawing.Size(74, 16)
        Me.Απάντηση_5Label.TabIndex = 149
        Me.Απάντηση_5Label.Text = "Answer 5:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(28, 63)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 28)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "START"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(150, 63)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 28)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "STOP"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(272, 63)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 28)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "REFRESH"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(48, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "TIMER:"
        '
        'Timer1
        '
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.Location = New System.Drawing.Point(182, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "sec"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.Location = New System.Drawing.Point(28, 106)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(206, 28)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Change Time"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.Location = New System.Drawing.Point(243, 106)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "sec"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 58)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(398, 148)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timer"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.Location = New System.Drawing.Point(1127, 877)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(168, 47)
        Me.Button5.TabIndex = 35
        Me.Button5.Text = "Exit"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(988, 90)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(234, 44)
        Me.Button6.TabIndex = 104
        Me.Button6.Text = "Save Examination"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(577, 90)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(234, 44)
        Me.Button7.TabIndex = 103
        Me.Button7.Text = "Insert New Examination"
        Me.Button7.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_συμπλήρωσης_κενούTableAdapter
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούTableAdapter.ClearBeforeFill = True
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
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
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1345, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 108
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
        'Κωδικός_μαθητήTextBox
        '
        Me.Κωδικός_μαθητήTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Κωδικός μαθητή", True))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(620, 172)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(65, 22)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 111
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(620, 200)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(255, 22)
        Me.ΕπώνυμοTextBox.TabIndex = 113
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(620, 228)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(255, 22)
        Me.ΌνομαTextBox.TabIndex = 115
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(620, 260)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(255, 22)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 117
        '
        'Ασκήσεις_συμπλήρωσης_κενούBindingSource
        '
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataMember = "Ασκήσεις συμπλήρωσης κενού"
        Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(61, 386)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 16)
        Me.Label4.TabIndex = 151
        Me.Label4.Text = "Missing Word 1:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(61, 491)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 16)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "Missing Word 2:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(61, 594)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(118, 16)
        Me.Label6.TabIndex = 153
        Me.Label6.Text = "Missing Word 3:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(61, 700)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 16)
        Me.Label7.TabIndex = 154
        Me.Label7.Text = "Missing Word 4:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(61, 804)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(118, 16)
        Me.Label8.TabIndex = 155
        Me.Label8.Text = "Missing Word 5:"
        '
        'TextBox1
        '
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(185, 383)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(354, 44)
        Me.TextBox1.TabIndex = 156
        '
        'TextBox2
        '
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(185, 488)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(354, 44)
        Me.TextBox2.TabIndex = 157
        '
        'TextBox3
        '
        Me.TextBox3.ForeColor = System.Drawing.Color.Red
        Me.TextBox3.Location = New System.Drawing.Point(185, 591)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(354, 44)
        Me.TextBox3.TabIndex = 158
        '
        'TextBox4
        '
        Me.TextBox4.ForeColor = System.Drawing.Color.Red
        Me.TextBox4.Location = New System.Drawing.Point(185, 697)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(354, 44)
        Me.TextBox4.TabIndex = 159
        '
        'TextBox5
        '
        Me.TextBox5.ForeColor = System.Drawing.Color.Red
        Me.TextBox5.Location = New System.Drawing.Point(185, 801)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(354, 44)
        Me.TextBox5.TabIndex = 160
        '
        'Επιλογή_ενότητας_ομάδαςToolStrip
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel, Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripLabel, Me.ΟμάδαToolStripTextBox, Me.Επιλογή_ενότητας_ομάδαςToolStripButton})
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Name = "Επιλογή_ενότητας_ομάδαςToolStrip"
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Size = New System.Drawing.Size(1345, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.TabIndex = 161
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Text = "Επιλογή_ενότητας_ομάδαςToolStrip"
        '
        'ΕνότηταToolStripLabel
        '
        Me.ΕνότηταToolStripLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel.Name = "ΕνότηταToolStripLabel"
        Me.ΕνότηταToolStripLabel.Size = New System.Drawing.Size(56, 22)
        Me.ΕνότηταToolStripLabel.Text = "Course:"
        '
        'ΕνότηταToolStripTextBox
        '
        Me.ΕνότηταToolStripTextBox.Name = "ΕνότηταToolStripTextBox"
        Me.ΕνότηταToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ΟμάδαToolStripLabel
        '
        Me.ΟμάδαToolStripLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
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
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.ForeColor = System.Drawing.Color.Black
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(186, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Select Course and Chapter!"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(1020, 265)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 16)
        Me.Label9.TabIndex = 162
        Me.Label9.Text = "Score:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(1136, 265)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 16)
        Me.Label10.TabIndex = 163
        Me.Label10.Text = "% Percent"
        '
        'Συμπλήρωση_κενούLabel1
        '
        Me.Συμπλήρωση_κενούLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Συμπλήρωση_κενούLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Συμπλήρωση κενού", True))
        Me.Συμπλήρωση_κενούLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Συμπλήρωση_κενούLabel1.Location = New System.Drawing.Point(1079, 258)
        Me.Συμπλήρωση_κενούLabel1.Name = "Συμπλήρωση_κενούLabel1"
        Me.Συμπλήρωση_κενούLabel1.Size = New System.Drawing.Size(48, 29)
        Me.Συμπλήρωση_κενούLabel1.TabIndex = 164
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(183, 240)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel2.TabIndex = 165
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(183, 268)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel2.TabIndex = 166
        '
        'Ερώτηση_1Label2
        '
        Me.Ερώτηση_1Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 1", True))
        Me.Ερώτηση_1Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_1Label2.Location = New System.Drawing.Point(185, 332)
        Me.Ερώτηση_1Label2.Name = "Ερώτηση_1Label2"
        Me.Ερώτηση_1Label2.Size = New System.Drawing.Size(1110, 43)
        Me.Ερώτηση_1Label2.TabIndex = 167
        '
        'Ερώτηση_2Label2
        '
        Me.Ερώτηση_2Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 2", True))
        Me.Ερώτηση_2Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_2Label2.Location = New System.Drawing.Point(185, 436)
        Me.Ερώτηση_2Label2.Name = "Ερώτηση_2Label2"
        Me.Ερώτηση_2Label2.Size = New System.Drawing.Size(1110, 43)
        Me.Ερώτηση_2Label2.TabIndex = 168
        '
        'Ερώτηση_3Label2
        '
        Me.Ερώτηση_3Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 3", True))
        Me.Ερώτηση_3Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_3Label2.Location = New System.Drawing.Point(185, 540)
        Me.Ερώτηση_3Label2.Name = "Ερώτηση_3Label2"
        Me.Ερώτηση_3Label2.Size = New System.Drawing.Size(1110, 43)
        Me.Ερώτηση_3Label2.TabIndex = 169
        '
        'Ερώτηση_4Label2
        '
        Me.Ερώτηση_4Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 4", True))
        Me.Ερώτηση_4Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_4Label2.Location = New System.Drawing.Point(185, 644)
        Me.Ερώτηση_4Label2.Name = "Ερώτηση_4Label2"
        Me.Ερώτηση_4Label2.Size = New System.Drawing.Size(1110, 43)
        Me.Ερώτηση_4Label2.TabIndex = 170
        '
        'Ερώτηση_5Label2
        '
        Me.Ερώτηση_5Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Ερώτηση_5Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ερώτηση_5Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Ερώτηση 5", True))
        Me.Ερώτηση_5Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Ερώτηση_5Label2.Location = New System.Drawing.Point(185, 748)
        Me.Ερώτηση_5Label2.Name = "Ερώτηση_5Label2"
        Me.Ερώτηση_5Label2.Size = New System.Drawing.Size(1110, 43)
        Me.Ερώτηση_5Label2.TabIndex = 171
        '
        'Απάντηση_1Label2
        '
        Me.Απάντηση_1Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 1", True))
        Me.Απάντηση_1Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_1Label2.Location = New System.Drawing.Point(768, 383)
        Me.Απάντηση_1Label2.Name = "Απάντηση_1Label2"
        Me.Απάντηση_1Label2.Size = New System.Drawing.Size(354, 44)
        Me.Απάντηση_1Label2.TabIndex = 172
        '
        'Απάντηση_2Label2
        '
        Me.Απάντηση_2Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 2", True))
        Me.Απάντηση_2Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_2Label2.Location = New System.Drawing.Point(768, 488)
        Me.Απάντηση_2Label2.Name = "Απάντηση_2Label2"
        Me.Απάντηση_2Label2.Size = New System.Drawing.Size(354, 44)
        Me.Απάντηση_2Label2.TabIndex = 173
        '
        'Απάντηση_3Label2
        '
        Me.Απάντηση_3Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 3", True))
        Me.Απάντηση_3Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_3Label2.Location = New System.Drawing.Point(768, 591)
        Me.Απάντηση_3Label2.Name = "Απάντηση_3Label2"
        Me.Απάντηση_3Label2.Size = New System.Drawing.Size(354, 44)
        Me.Απάντηση_3Label2.TabIndex = 174
        '
        'Απάντηση_4Label2
        '
        Me.Απάντηση_4Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 4", True))
        Me.Απάντηση_4Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_4Label2.Location = New System.Drawing.Point(768, 697)
        Me.Απάντηση_4Label2.Name = "Απάντηση_4Label2"
        Me.Απάντηση_4Label2.Size = New System.Drawing.Size(354, 44)
        Me.Απάντηση_4Label2.TabIndex = 175
        '
        'Απάντηση_5Label2
        '
        Me.Απάντηση_5Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Απάντηση_5Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_5Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, "Απάντηση 5", True))
        Me.Απάντηση_5Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Απάντηση_5Label2.Location = New System.Drawing.Point(768, 801)
        Me.Απάντηση_5Label2.Name = "Απάντηση_5Label2"
        Me.Απάντηση_5Label2.Size = New System.Drawing.Size(354, 44)
        Me.Απάντηση_5Label2.TabIndex = 176
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.AutoSize = True
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(1002, 166)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel1.TabIndex = 176
        Me.ΕνότηταLabel1.Text = "Course:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(1079, 166)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel3.TabIndex = 177
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.AutoSize = True
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(1002, 202)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel1.TabIndex = 177
        Me.ΟμάδαLabel1.Text = "Chapter:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(1079, 202)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel3.TabIndex = 178
        '
        'Form14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImage = My.Resources.Resources.Flower
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.ΟμάδαLabel1)
        Me.Controls.Add(Me.ΟμάδαLabel3)
        Me.Controls.Add(Me.ΕνότηταLabel1)
        Me.Controls.Add(Me.ΕνότηταLabel3)
        Me.Controls.Add(Me.Απάντηση_5Label2)
        Me.Controls.Add(Me.Απάντηση_4Label2)
        Me.Controls.Add(Me.Απάντηση_3Label2)
        Me.Controls.Add(Me.Απάντηση_2Label2)
        Me.Controls.Add(Me.Απάντηση_1Label2)
        Me.Controls.Add(Me.Ερώτηση_5Label2)
        Me.Controls.Add(Me.Ερώτηση_4Label2)
        Me.Controls.Add(Me.Ερώτηση_3Label2)
        Me.Controls.Add(Me.Ερώτηση_2Label2)
        Me.Controls.Add(Me.Ερώτηση_1Label2)
        Me.Controls.Add(Me.ΟμάδαLabel2)
        Me.Controls.Add(Me.ΕνότηταLabel2)
        Me.Controls.Add(Me.Συμπλήρωση_κενούLabel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Επιλογή_ενότητας_ομάδαςToolStrip)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ΕνότηταLabel)
        Me.Controls.Add(Me.ΟμάδαLabel)
        Me.Controls.Add(Me.Ερώτηση_1Label)
        Me.Controls.Add(Me.Απάντηση_1Label)
        Me.Controls.Add(Me.Ερώτηση_2Label)
        Me.Controls.Add(Me.Απάντηση_2Label)
        Me.Controls.Add(Me.Ερώτηση_3Label)
        Me.Controls.Add(Me.Απάντηση_3Label)
        Me.Controls.Add(Me.Ερώτηση_4Label)
        Me.Controls.Add(Me.Απάντηση_4Label)
        Me.Controls.Add(Me.Ερώτηση_5Label)
        Me.Controls.Add(Me.Απάντηση_5Label)
        Me.Controls.Add(Κωδικός_μαθητήLabel)
        Me.Controls.Add(Me.Κωδικός_μαθητήTextBox)
        Me.Controls.Add(ΕπώνυμοLabel)
        Me.Controls.Add(Me.ΕπώνυμοTextBox)
        Me.Controls.Add(ΌνομαLabel)
        Me.Controls.Add(Me.ΌνομαTextBox)
        Me.Controls.Add(ΗμερομηνίαLabel)
        Me.Controls.Add(Me.ΗμερομηνίαDateTimePicker)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form14"
        Me.Text = "WORD COMPLETION EXAMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_συμπλήρωσης_κενούBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.ResumeLayout(False)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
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
    Friend WithEvents Κωδικός_μαθητήTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕπώνυμοTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΌνομαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΗμερομηνίαDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_συμπλήρωσης_κενούTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_συμπλήρωσης_κενούTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ΕνότηταLabel As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_1Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4Label As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_5Label As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5Label As System.Windows.Forms.Label
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕνότηταToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕνότηταToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Συμπλήρωση_κενούLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_1Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_2Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_3Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_4Label2 As System.Windows.Forms.Label
    Friend WithEvents Ερώτηση_5Label2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_1Label2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_2Label2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_3Label2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_4Label2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_5Label2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
End Class
