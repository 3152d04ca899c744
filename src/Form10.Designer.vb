<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Dim Κωδικός_μαθητήLabel As System.Windows.Forms.Label
        Dim ΕπώνυμοLabel As System.Windows.Forms.Label
        Dim ΌνομαLabel As System.Windows.Forms.Label
        Dim ΗμερομηνίαLabel As System.Windows.Forms.Label
        Dim ΑντιστοίχησηLabel As System.Windows.Forms.Label
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΑLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΒLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΓLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΔLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΕLabel As System.Windows.Forms.Label
        Dim Πρόταση_1Label As System.Windows.Forms.Label
        Dim Πρόταση_2Label As System.Windows.Forms.Label
        Dim Πρόταση_3Label As System.Windows.Forms.Label
        Dim Πρόταση_4Label As System.Windows.Forms.Label
        Dim Πρόταση_5Label As System.Windows.Forms.Label
        Me.Απάντηση_ΑLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_ΒLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_ΓLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_ΔLabel = New System.Windows.Forms.Label()
        Me.Απάντηση_ΕLabel = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Εισαγωγή_εξέτασηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Εισαγωγή_εξέτασηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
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
        Me.Ασκήσεις_αντιστοίχησηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Εισαγωγή_εξέτασηςTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_αντιστοίχησηςTableAdapter()
        Me.ΑντιστοίχησηLabel2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel2 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_ΑLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_ΒLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_ΓLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_ΔLabel2 = New System.Windows.Forms.Label()
        Me.Απάντηση_ΕLabel2 = New System.Windows.Forms.Label()
        Me.Πρόταση_ΑLabel2 = New System.Windows.Forms.Label()
        Me.Πρόταση_ΒLabel2 = New System.Windows.Forms.Label()
        Me.Πρόταση_ΓLabel2 = New System.Windows.Forms.Label()
        Me.Πρόταση_ΔLabel2 = New System.Windows.Forms.Label()
        Me.Πρόταση_ΕLabel2 = New System.Windows.Forms.Label()
        Me.Πρόταση_1Label2 = New System.Windows.Forms.Label()
        Me.Πρόταση_2Label2 = New System.Windows.Forms.Label()
        Me.Πρόταση_3Label2 = New System.Windows.Forms.Label()
        Me.Πρόταση_4Label2 = New System.Windows.Forms.Label()
        Me.Πρόταση_5Label2 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel1 = New System.Windows.Forms.Label()
        Me.ΕνότηταLabel3 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel1 = New System.Windows.Forms.Label()
        Me.ΟμάδαLabel3 = New System.Windows.Forms.Label()
        Κωδικός_μαθητήLabel = New System.Windows.Forms.Label()
        ΕπώνυμοLabel = New System.Windows.Forms.Label()
        ΌνομαLabel = New System.Windows.Forms.Label()
        ΗμερομηνίαLabel = New System.Windows.Forms.Label()
        ΑντιστοίχησηLabel = New System.Windows.Forms.Label()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Πρόταση_ΑLabel = New System.Windows.Forms.Label()
        Πρόταση_ΒLabel = New System.Windows.Forms.Label()
        Πρόταση_ΓLabel = New System.Windows.Forms.Label()
        Πρόταση_ΔLabel = New System.Windows.Forms.Label()
        Πρόταση_ΕLabel = New System.Windows.Forms.Label()
        Πρόταση_1Label = New System.Windows.Forms.Label()
        Πρόταση_2Label = New System.Windows.Forms.Label()
        Πρόταση_3Label = New System.Windows.Forms.Label()
        Πρόταση_4Label = New System.Windows.Forms.Label()
        Πρόταση_5Label = New System.Windows.Forms.Label()
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.SuspendLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Κωδικός_μαθητήLabel
        '
        Κωδικός_μαθητήLabel.AutoSize = True
        Κωδικός_μαθητήLabel.BackColor = System.Drawing.Color.Transparent
        Κωδικός_μαθητήLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κωδικός_μαθητήLabel.ForeColor = System.Drawing.Color.Red
        Κωδικός_μαθητήLabel.Location = New System.Drawing.Point(311, 138)
        Κωδικός_μαθητήLabel.Name = "Κωδικός_μαθητήLabel"
        Κωδικός_μαθητήLabel.Size = New System.Drawing.Size(79, 16)
        Κωδικός_μαθητήLabel.TabIndex = 63
        Κωδικός_μαθητήLabel.Text = "ID Sudent:"
        '
        'ΕπώνυμοLabel
        '
        ΕπώνυμοLabel.AutoSize = True
        ΕπώνυμοLabel.BackColor = System.Drawing.Color.Transparent
        ΕπώνυμοLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕπώνυμοLabel.ForeColor = System.Drawing.Color.Red
        ΕπώνυμοLabel.Location = New System.Drawing.Point(311, 162)
        ΕπώνυμοLabel.Name = "ΕπώνυμοLabel"
        ΕπώνυμοLabel.Size = New System.Drawing.Size(73, 16)
        ΕπώνυμοLabel.TabIndex = 65
        ΕπώνυμοLabel.Text = "Surname:"
        '
        'ΌνομαLabel
        '
        ΌνομαLabel.AutoSize = True
        ΌνομαLabel.BackColor = System.Drawing.Color.Transparent
        ΌνομαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΌνομαLabel.ForeColor = System.Drawing.Color.Red
        ΌνομαLabel.Location = New System.Drawing.Point(311, 188)
        ΌνομαLabel.Name = "ΌνομαLabel"
        ΌνομαLabel.Size = New System.Drawing.Size(53, 16)
        ΌνομαLabel.TabIndex = 67
        ΌνομαLabel.Text = "Name:"
        '
        'ΗμερομηνίαLabel
        '
        ΗμερομηνίαLabel.AutoSize = True
        ΗμερομηνίαLabel.BackColor = System.Drawing.Color.Transparent
        ΗμερομηνίαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΗμερομηνίαLabel.ForeColor = System.Drawing.Color.Red
        ΗμερομηνίαLabel.Location = New System.Drawing.Point(311, 218)
        ΗμερομηνίαLabel.Name = "ΗμερομηνίαLabel"
        ΗμερομηνίαLabel.Size = New System.Drawing.Size(45, 16)
        ΗμερομηνίαLabel.TabIndex = 69
        ΗμερομηνίαLabel.Text = "Date:"
        '
        'ΑντιστοίχησηLabel
        '
        ΑντιστοίχησηLabel.AutoSize = True
        ΑντιστοίχησηLabel.BackColor = System.Drawing.Color.Transparent
        ΑντιστοίχησηLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΑντιστοίχησηLabel.ForeColor = System.Drawing.Color.Yellow
        ΑντιστοίχησηLabel.Location = New System.Drawing.Point(933, 208)
        ΑντιστοίχησηLabel.Name = "ΑντιστοίχησηLabel"
        ΑντιστοίχησηLabel.Size = New System.Drawing.Size(61, 20)
        ΑντιστοίχησηLabel.TabIndex = 73
        ΑντιστοίχησηLabel.Text = "Score:"
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.Red
        ΕνότηταLabel.Location = New System.Drawing.Point(19, 204)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        ΕνότηταLabel.TabIndex = 76
        ΕνότηταLabel.Text = "Course:"
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.Red
        ΟμάδαLabel.Location = New System.Drawing.Point(19, 232)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel.TabIndex = 78
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Πρόταση_ΑLabel
        '
        Πρόταση_ΑLabel.AutoSize = True
        Πρόταση_ΑLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΑLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΑLabel.ForeColor = System.Drawing.Color.Red
        Πρόταση_ΑLabel.Location = New System.Drawing.Point(143, 296)
        Πρόταση_ΑLabel.Name = "Πρόταση_ΑLabel"
        Πρόταση_ΑLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΑLabel.TabIndex = 80
        Πρόταση_ΑLabel.Text = "Proposal A:"
        '
        'Πρόταση_ΒLabel
        '
        Πρόταση_ΒLabel.AutoSize = True
        Πρόταση_ΒLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΒLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΒLabel.ForeColor = System.Drawing.Color.Red
        Πρόταση_ΒLabel.Location = New System.Drawing.Point(143, 374)
        Πρόταση_ΒLabel.Name = "Πρόταση_ΒLabel"
        Πρόταση_ΒLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΒLabel.TabIndex = 84
        Πρόταση_ΒLabel.Text = "Proposal B:"
        '
        'Πρόταση_ΓLabel
        '
        Πρόταση_ΓLabel.AutoSize = True
        Πρόταση_ΓLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΓLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΓLabel.ForeColor = System.Drawing.Color.Red
        Πρόταση_ΓLabel.Location = New System.Drawing.Point(143, 452)
        Πρόταση_ΓLabel.Name = "Πρόταση_ΓLabel"
        Πρόταση_ΓLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΓLabel.TabIndex = 88
        Πρόταση_ΓLabel.Text = "Proposal C:"
        '
        'Πρόταση_ΔLabel
        '
        Πρόταση_ΔLabel.AutoSize = True
        Πρόταση_ΔLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΔLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΔLabel.ForeColor = System.Drawing.Color.Red
        Πρόταση_ΔLabel.Location = New System.Drawing.Point(142, 530)
        Πρόταση_ΔLabel.Name = "Πρόταση_ΔLabel"
        Πρόταση_ΔLabel.Size = New System.Drawing.Size(90, 16)
        Πρόταση_ΔLabel.TabIndex = 92
        Πρόταση_ΔLabel.Text = "Proposal D:"
        '
        'Πρόταση_ΕLabel
        '
        Πρόταση_ΕLabel.AutoSize = True
        Πρόταση_ΕLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΕLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΕLabel.ForeColor = System.Drawing.Color.Red
        Πρόταση_ΕLabel.Location = New System.Drawing.Point(142, 608)
        Πρόταση_ΕLabel.Name = "Πρόταση_ΕLabel"
        Πρόταση_ΕLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΕLabel.TabIndex = 96
        Πρόταση_ΕLabel.Text = "Proposal E:"
        '
        'Πρόταση_1Label
        '
        Πρόταση_1Label.AutoSize = True
        Πρόταση_1Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_1Label.Location = New System.Drawing.Point(804, 299)
        Πρόταση_1Label.Name = "Πρόταση_1Label"
        Πρόταση_1Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_1Label.TabIndex = 100
        Πρόταση_1Label.Text = "Proposal 1:"
        '
        'Πρόταση_2Label
        '
        Πρόταση_2Label.AutoSize = True
        Πρόταση_2Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_2Label.Location = New System.Drawing.Point(804, 377)
        Πρόταση_2Label.Name = "Πρόταση_2Label"
        Πρόταση_2Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_2Label.TabIndex = 102
        Πρόταση_2Label.Text = "Proposal 2:"
        '
        'Πρόταση_3Label
        '
        Πρόταση_3Label.AutoSize = True
        Πρόταση_3Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_3Label.Location = New System.Drawing.Point(804, 455)
        Πρόταση_3Label.Name = "Πρόταση_3Label"
        Πρόταση_3Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_3Label.TabIndex = 104
        Πρόταση_3Label.Text = "Proposal 3:"
        '
        'Πρόταση_4Label
        '
        Πρόταση_4Label.AutoSize = True
        Πρόταση_4Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_4Label.Location = New System.Drawing.Point(804, 533)
        Πρόταση_4Label.Name = "Πρόταση_4Label"
        Πρόταση_4Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_4Label.TabIndex = 106
        Πρόταση_4Label.Text = "Proposal 4:"
        '
        'Πρόταση_5Label
        '
        Πρόταση_5Label.AutoSize = True
        Πρόταση_5Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_5Label.Location = New System.Drawing.Point(804, 611)
        Πρόταση_5Label.Name = "Πρόταση_5Label"
        Πρόταση_5Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_5Label.TabIndex = 108
        Πρόταση_5Label.Text = "Proposal 5:"
        '
        'Απάντηση_ΑLabel
        '
        Me.Απάντηση_ΑLabel.AutoSize = True
        Me.Απάντηση_ΑLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_ΑLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΑLabel.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΑLabel.Location = New System.Drawing.Point(18, 299)
        Me.Απάντηση_ΑLabel.Name = "Απάντηση_ΑLabel"
        Me.Απάντηση_ΑLabel.Size = New System.Drawing.Size(64, 13)
        Me.Απάντηση_ΑLabel.TabIndex = 82
        Me.Απάντηση_ΑLabel.Text = "Answer A:"
        '
        'Απάντηση_ΒLabel
        '
        Me.Απάντηση_ΒLabel.AutoSize = True
        Me.Απάντηση_ΒLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_ΒLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΒLabel.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΒLabel.Location = New System.Drawing.Point(18, 378)
        Me.Απάντηση_ΒLabel.Name = "Απάντηση_ΒLabel"
        Me.Απάντηση_ΒLabel.Size = New System.Drawing.Size(64, 13)
        Me.Απάντηση_ΒLabel.TabIndex = 86
        Me.Απάντηση_ΒLabel.Text = "Answer B:"
        '
        'Απάντηση_ΓLabel
        '
        Me.Απάντηση_ΓLabel.AutoSize = True
        Me.Απάντηση_ΓLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_ΓLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΓLabel.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΓLabel.Location = New System.Drawing.Point(18, 456)
        Me.Απάντηση_ΓLabel.Name = "Απάντηση_ΓLabel"
        Me.Απάντηση_ΓLabel.Size = New System.Drawing.Size(64, 13)
        Me.Απάντηση_ΓLabel.TabIndex = 90
        Me.Απάντηση_ΓLabel.Text = "Answer C:"
        '
        'Απάντηση_ΔLabel
        '
        Me.Απάντηση_ΔLabel.AutoSize = True
        Me.Απάντηση_ΔLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_ΔLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΔLabel.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΔLabel.Location = New System.Drawing.Point(18, 534)
        Me.Απάντηση_ΔLabel.Name = "Απάντηση_ΔLabel"
        Me.Απάντηση_ΔLabel.Size = New System.Drawing.Size(65, 13)
        Me.Απάντηση_ΔLabel.TabIndex = 94
        Me.Απάντηση_ΔLabel.Text = "Answer D:"
        '
        'Απάντηση_ΕLabel
        '
        Me.Απάντηση_ΕLabel.AutoSize = True
        Me.Απάντηση_ΕLabel.BackColor = System.Drawing.Color.Transparent
        Me.Απάντηση_ΕLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΕLabel.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΕLabel.Location = New System.Drawing.Point(17, 612)
        Me.Απάντηση_ΕLabel.Name = "Απάντηση_ΕLabel"
        Me.Απάντηση_ΕLabel.Size = New System.Drawing.Size(64, 13)
        Me.Απάντηση_ΕLabel.TabIndex = 98
        Me.Απάντηση_ΕLabel.Text = "Answer E:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(348, 69)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(234, 44)
        Me.Button1.TabIndex = 59
        Me.Button1.Text = "Insert New Examination"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(923, 69)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(226, 44)
        Me.Button2.TabIndex = 60
        Me.Button2.Text = "Save Examination"
        Me.Button2.UseVisualStyleBackColor = True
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
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Size = New System.Drawing.Size(1362, 25)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.TabIndex = 61
        Me.Εισαγωγή_εξέτασηςBindingNavigator.Text = "BindingNavigator1"
        '
        'Εισαγωγή_εξέτασηςBindingSource
        '
        Me.Εισαγωγή_εξέτασηςBindingSource.DataMember = "Εισαγωγή εξέτασης"
        Me.Εισαγωγή_εξέτασηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.ForeColor = System.Drawing.Color.Black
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
        Me.Κωδικός_μαθητήTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Κωδικός_μαθητήTextBox.Location = New System.Drawing.Point(390, 135)
        Me.Κωδικός_μαθητήTextBox.Name = "Κωδικός_μαθητήTextBox"
        Me.Κωδικός_μαθητήTextBox.Size = New System.Drawing.Size(102, 22)
        Me.Κωδικός_μαθητήTextBox.TabIndex = 64
        '
        'ΕπώνυμοTextBox
        '
        Me.ΕπώνυμοTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Επώνυμο", True))
        Me.ΕπώνυμοTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕπώνυμοTextBox.Location = New System.Drawing.Point(390, 162)
        Me.ΕπώνυμοTextBox.Name = "ΕπώνυμοTextBox"
        Me.ΕπώνυμοTextBox.Size = New System.Drawing.Size(277, 22)
        Me.ΕπώνυμοTextBox.TabIndex = 66
        '
        'ΌνομαTextBox
        '
        Me.ΌνομαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Όνομα", True))
        Me.ΌνομαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΌνομαTextBox.Location = New System.Drawing.Point(390, 188)
        Me.ΌνομαTextBox.Name = "ΌνομαTextBox"
        Me.ΌνομαTextBox.Size = New System.Drawing.Size(277, 22)
        Me.ΌνομαTextBox.TabIndex = 68
        '
        'ΗμερομηνίαDateTimePicker
        '
        Me.ΗμερομηνίαDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Εισαγωγή_εξέτασηςBindingSource, "Ημερομηνία", True))
        Me.ΗμερομηνίαDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΗμερομηνίαDateTimePicker.Location = New System.Drawing.Point(390, 216)
        Me.ΗμερομηνίαDateTimePicker.Name = "ΗμερομηνίαDateTimePicker"
        Me.ΗμερομηνίαDateTimePicker.Size = New System.Drawing.Size(277, 21)
        Me.ΗμερομηνίαDateTimePicker.TabIndex = 70
        '
        'Ασκήσεις_αντιστοίχησηςBindingSource
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.DataMember = "Ασκήσεις αντιστοίχησης"
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(730, 297)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(42, 22)
        Me.TextBox1.TabIndex = 110
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(730, 376)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(42, 22)
        Me.TextBox2.TabIndex = 111
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Red
        Me.TextBox3.Location = New System.Drawing.Point(730, 456)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(42, 22)
        Me.TextBox3.TabIndex = 112
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Red
        Me.TextBox4.Location = New System.Drawing.Point(730, 534)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(42, 22)
        Me.TextBox4.TabIndex = 113
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Red
        Me.TextBox5.Location = New System.Drawing.Point(730, 610)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(42, 22)
        Me.TextBox5.TabIndex = 114
        '
        'Επιλογή_ενότητας_ομάδαςToolStrip
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ΕνότηταToolStripLabel, Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripLabel, Me.ΟμάδαToolStripTextBox, Me.Επιλογή_ενότητας_ομάδαςToolStripButton})
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Name = "Επιλογή_ενότητας_ομάδαςToolStrip"
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Size = New System.Drawing.Size(1362, 25)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.TabIndex = 118
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.Text = "Επιλογή_ενότητας_ομάδαςToolStrip"
        '
        'ΕνότηταToolStripLabel
        '
        Me.ΕνότηταToolStripLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΕνότηταToolStripLabel.Name = "ΕνότηταToolStripLabel"
        Me.ΕνότηταToolStripLabel.Size = New System.Drawing.Size(48, 22)
        Me.ΕνότηταToolStripLabel.Text = "Course:"
        '
        'ΕνότηταToolStripTextBox
        '
        Me.ΕνότηταToolStripTextBox.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταToolStripTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταToolStripTextBox.Name = "ΕνότηταToolStripTextBox"
        Me.ΕνότηταToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        '
        'ΟμάδαToolStripLabel
        '
        Me.ΟμάδαToolStripLabel.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripLabel.ForeColor = System.Drawing.Color.Red
        Me.ΟμάδαToolStripLabel.Name = "ΟμάδαToolStripLabel"
        Me.ΟμάδαToolStripLabel.Size = New System.Drawing.Size(54, 22)
        Me.ΟμάδαToolStripLabel.Text = "Chapter:"
        '
        'ΟμάδαToolStripTextBox
        '
        Me.ΟμάδαToolStripTextBox.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαToolStripTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαToolStripTextBox.Name = "ΟμάδαToolStripTextBox"
        Me.ΟμάδαToolStripTextBox.Size = New System.Drawing.Size(100, 25)
        KeepDesignedWidth(Me.ΕνότηταToolStripTextBox, Me.ΟμάδαToolStripTextBox)
        '
        'Επιλογή_ενότητας_ομάδαςToolStripButton
        '
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.BackColor = System.Drawing.Color.Red
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.ForeColor = System.Drawing.Color.Black
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Name = "Επιλογή_ενότητας_ομάδαςToolStripButton"
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Size = New System.Drawing.Size(153, 22)
        Me.Επιλογή_ενότητας_ομάδαςToolStripButton.Text = "Select Course and Chapter"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1075, 696)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(172, 33)
        Me.Button4.TabIndex = 119
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(1068, 208)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "% Percent"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(398, 266)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 20)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "COLUMN I"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(686, 246)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 40)
        Me.Label3.TabIndex = 122
        Me.Label3.Text = "       Answer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Put a number 1 to 5)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(1071, 266)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "COLUMN II"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(14, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 120)
        Me.GroupBox1.TabIndex = 124
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Timer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(162, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "sec"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(19, 51)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "START"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button6.Location = New System.Drawing.Point(19, 86)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(137, 30)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Change Time"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(100, 51)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 1
        Me.Button7.Text = "STOP"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(113, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 24)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "sec"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(181, 51)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "REFRESH"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.Location = New System.Drawing.Point(15, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(79, 24)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "TIMER:"
        '
        'Εισαγωγή_εξέτασηςTableAdapter
        '
        Me.Εισαγωγή_εξέτασηςTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.Ασκήσεις_αντιστοίχησηςTableAdapter = Me.Ασκήσεις_αντιστοίχησηςTableAdapter
        Me.TableAdapterManager.Ασκήσεις_επιλογής_του_σωστούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_συμπλήρωσης_κενούTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Σωστού_ΛάθουςTableAdapter = Nothing
        Me.TableAdapterManager.Ασκήσεις_Φωτοκουίζ_1TableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Me.Εισαγωγή_εξέτασηςTableAdapter
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_αντιστοίχησηςTableAdapter
        '
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.ClearBeforeFill = True
        '
        'ΑντιστοίχησηLabel2
        '
        Me.ΑντιστοίχησηLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΑντιστοίχησηLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Αντιστοίχηση", True))
        Me.ΑντιστοίχησηLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΑντιστοίχησηLabel2.Location = New System.Drawing.Point(1011, 205)
        Me.ΑντιστοίχησηLabel2.Name = "ΑντιστοίχησηLabel2"
        Me.ΑντιστοίχησηLabel2.Size = New System.Drawing.Size(51, 32)
        Me.ΑντιστοίχησηLabel2.TabIndex = 125
        '
        'ΕνότηταLabel2
        '
        Me.ΕνότηταLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel2.Location = New System.Drawing.Point(91, 205)
        Me.ΕνότηταLabel2.Name = "ΕνότηταLabel2"
        Me.ΕνότηταLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel2.TabIndex = 126
        '
        'ΟμάδαLabel2
        '
        Me.ΟμάδαLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel2.Location = New System.Drawing.Point(91, 234)
        Me.ΟμάδαLabel2.Name = "ΟμάδαLabel2"
        Me.ΟμάδαLabel2.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel2.TabIndex = 127
        '
        'Απάντηση_ΑLabel2
        '
        Me.Απάντηση_ΑLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_ΑLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Α", True))
        Me.Απάντηση_ΑLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΑLabel2.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΑLabel2.Location = New System.Drawing.Point(85, 297)
        Me.Απάντηση_ΑLabel2.Name = "Απάντηση_ΑLabel2"
        Me.Απάντηση_ΑLabel2.Size = New System.Drawing.Size(42, 23)
        Me.Απάντηση_ΑLabel2.TabIndex = 128
        '
        'Απάντηση_ΒLabel2
        '
        Me.Απάντηση_ΒLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_ΒLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Β", True))
        Me.Απάντηση_ΒLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΒLabel2.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΒLabel2.Location = New System.Drawing.Point(85, 376)
        Me.Απάντηση_ΒLabel2.Name = "Απάντηση_ΒLabel2"
        Me.Απάντηση_ΒLabel2.Size = New System.Drawing.Size(42, 23)
        Me.Απάντηση_ΒLabel2.TabIndex = 129
        '
        'Απάντηση_ΓLabel2
        '
        Me.Απάντηση_ΓLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_ΓLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Γ", True))
        Me.Απάντηση_ΓLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΓLabel2.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΓLabel2.Location = New System.Drawing.Point(85, 455)
        Me.Απάντηση_ΓLabel2.Name = "Απάντηση_ΓLabel2"
        Me.Απάντηση_ΓLabel2.Size = New System.Drawing.Size(42, 23)
        Me.Απάντηση_ΓLabel2.TabIndex = 130
        '
        'Απάντηση_ΔLabel2
        '
        Me.Απάντηση_ΔLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_ΔLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Δ", True))
        Me.Απάντηση_ΔLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΔLabel2.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΔLabel2.Location = New System.Drawing.Point(85, 533)
        Me.Απάντηση_ΔLabel2.Name = "Απάντηση_ΔLabel2"
        Me.Απάντηση_ΔLabel2.Size = New System.Drawing.Size(42, 23)
        Me.Απάντηση_ΔLabel2.TabIndex = 131
        '
        'Απάντηση_ΕLabel2
        '
        Me.Απάντηση_ΕLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Απάντηση_ΕLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Ε", True))
        Me.Απάντηση_ΕLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΕLabel2.ForeColor = System.Drawing.Color.Green
        Me.Απάντηση_ΕLabel2.Location = New System.Drawing.Point(85, 610)
        Me.Απάντηση_ΕLabel2.Name = "Απάντηση_ΕLabel2"
        Me.Απάντηση_ΕLabel2.Size = New System.Drawing.Size(42, 23)
        Me.Απάντηση_ΕLabel2.TabIndex = 132
        '
        'Πρόταση_ΑLabel2
        '
        Me.Πρόταση_ΑLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_ΑLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Α", True))
        Me.Πρόταση_ΑLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΑLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΑLabel2.Location = New System.Drawing.Point(238, 297)
        Me.Πρόταση_ΑLabel2.Name = "Πρόταση_ΑLabel2"
        Me.Πρόταση_ΑLabel2.Size = New System.Drawing.Size(453, 63)
        Me.Πρόταση_ΑLabel2.TabIndex = 133
        '
        'Πρόταση_ΒLabel2
        '
        Me.Πρόταση_ΒLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_ΒLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Β", True))
        Me.Πρόταση_ΒLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΒLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΒLabel2.Location = New System.Drawing.Point(238, 375)
        Me.Πρόταση_ΒLabel2.Name = "Πρόταση_ΒLabel2"
        Me.Πρόταση_ΒLabel2.Size = New System.Drawing.Size(453, 63)
        Me.Πρόταση_ΒLabel2.TabIndex = 134
        '
        'Πρόταση_ΓLabel2
        '
        Me.Πρόταση_ΓLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_ΓLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Γ", True))
        Me.Πρόταση_ΓLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΓLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΓLabel2.Location = New System.Drawing.Point(238, 453)
        Me.Πρόταση_ΓLabel2.Name = "Πρόταση_ΓLabel2"
        Me.Πρόταση_ΓLabel2.Size = New System.Drawing.Size(453, 63)
        Me.Πρόταση_ΓLabel2.TabIndex = 135
        '
        'Πρόταση_ΔLabel2
        '
        Me.Πρόταση_ΔLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_ΔLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Δ", True))
        Me.Πρόταση_ΔLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΔLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΔLabel2.Location = New System.Drawing.Point(238, 531)
        Me.Πρόταση_ΔLabel2.Name = "Πρόταση_ΔLabel2"
        Me.Πρόταση_ΔLabel2.Size = New System.Drawing.Size(453, 63)
        Me.Πρόταση_ΔLabel2.TabIndex = 136
        '
        'Πρόταση_ΕLabel2
        '
        Me.Πρόταση_ΕLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_ΕLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Ε", True))
        Me.Πρόταση_ΕLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΕLabel2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΕLabel2.Location = New System.Drawing.Point(238, 609)
        Me.Πρόταση_ΕLabel2.Name = "Πρόταση_ΕLabel2"
        Me.Πρόταση_ΕLabel2.Size = New System.Drawing.Size(453, 63)
        Me.Πρόταση_ΕLabel2.TabIndex = 137
        '
        'Πρόταση_1Label2
        '
        Me.Πρόταση_1Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_1Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 1", True))
        Me.Πρόταση_1Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_1Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_1Label2.Location = New System.Drawing.Point(897, 296)
        Me.Πρόταση_1Label2.Name = "Πρόταση_1Label2"
        Me.Πρόταση_1Label2.Size = New System.Drawing.Size(441, 63)
        Me.Πρόταση_1Label2.TabIndex = 138
        '
        'Πρόταση_2Label2
        '
        Me.Πρόταση_2Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_2Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 2", True))
        Me.Πρόταση_2Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_2Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_2Label2.Location = New System.Drawing.Point(897, 374)
        Me.Πρόταση_2Label2.Name = "Πρόταση_2Label2"
        Me.Πρόταση_2Label2.Size = New System.Drawing.Size(441, 63)
        Me.Πρόταση_2Label2.TabIndex = 139
        '
        'Πρόταση_3Label2
        '
        Me.Πρόταση_3Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_3Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 3", True))
        Me.Πρόταση_3Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_3Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_3Label2.Location = New System.Drawing.Point(897, 452)
        Me.Πρόταση_3Label2.Name = "Πρόταση_3Label2"
        Me.Πρόταση_3Label2.Size = New System.Drawing.Size(441, 63)
        Me.Πρόταση_3Label2.TabIndex = 140
        '
        'Πρόταση_4Label2
        '
        Me.Πρόταση_4Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_4Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 4", True))
        Me.Πρόταση_4Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_4Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_4Label2.Location = New System.Drawing.Point(897, 530)
        Me.Πρόταση_4Label2.Name = "Πρόταση_4Label2"
        Me.Πρόταση_4Label2.Size = New System.Drawing.Size(441, 63)
        Me.Πρόταση_4Label2.TabIndex = 141
        '
        'Πρόταση_5Label2
        '
        Me.Πρόταση_5Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Πρόταση_5Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 5", True))
        Me.Πρόταση_5Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_5Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_5Label2.Location = New System.Drawing.Point(897, 608)
        Me.Πρόταση_5Label2.Name = "Πρόταση_5Label2"
        Me.Πρόταση_5Label2.Size = New System.Drawing.Size(441, 63)
        Me.Πρόταση_5Label2.TabIndex = 142
        '
        'ΕνότηταLabel1
        '
        Me.ΕνότηταLabel1.AutoSize = True
        Me.ΕνότηταLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel1.Location = New System.Drawing.Point(933, 132)
        Me.ΕνότηταLabel1.Name = "ΕνότηταLabel1"
        Me.ΕνότηταLabel1.Size = New System.Drawing.Size(61, 16)
        Me.ΕνότηταLabel1.TabIndex = 142
        Me.ΕνότηταLabel1.Text = "Course:"
        '
        'ΕνότηταLabel3
        '
        Me.ΕνότηταLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΕνότηταLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΕνότηταLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ενότητα", True))
        Me.ΕνότηταLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταLabel3.Location = New System.Drawing.Point(1010, 132)
        Me.ΕνότηταLabel3.Name = "ΕνότηταLabel3"
        Me.ΕνότηταLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΕνότηταLabel3.TabIndex = 143
        '
        'ΟμάδαLabel1
        '
        Me.ΟμάδαLabel1.AutoSize = True
        Me.ΟμάδαLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel1.Location = New System.Drawing.Point(934, 165)
        Me.ΟμάδαLabel1.Name = "ΟμάδαLabel1"
        Me.ΟμάδαLabel1.Size = New System.Drawing.Size(66, 16)
        Me.ΟμάδαLabel1.TabIndex = 143
        Me.ΟμάδαLabel1.Text = "Chapter:"
        '
        'ΟμάδαLabel3
        '
        Me.ΟμάδαLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ΟμάδαLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ΟμάδαLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Εισαγωγή_εξέτασηςBindingSource, "Ομάδα", True))
        Me.ΟμάδαLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαLabel3.Location = New System.Drawing.Point(1010, 165)
        Me.ΟμάδαLabel3.Name = "ΟμάδαLabel3"
        Me.ΟμάδαLabel3.Size = New System.Drawing.Size(100, 23)
        Me.ΟμάδαLabel3.TabIndex = 144
        '
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Ice_2
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.ΟμάδαLabel1)
        Me.Controls.Add(Me.ΟμάδαLabel3)
        Me.Controls.Add(Me.ΕνότηταLabel1)
        Me.Controls.Add(Me.ΕνότηταLabel3)
        Me.Controls.Add(Me.Πρόταση_5Label2)
        Me.Controls.Add(Me.Πρόταση_4Label2)
        Me.Controls.Add(Me.Πρόταση_3Label2)
        Me.Controls.Add(Me.Πρόταση_2Label2)
        Me.Controls.Add(Me.Πρόταση_1Label2)
        Me.Controls.Add(Me.Πρόταση_ΕLabel2)
        Me.Controls.Add(Me.Πρόταση_ΔLabel2)
        Me.Controls.Add(Me.Πρόταση_ΓLabel2)
        Me.Controls.Add(Me.Πρόταση_ΒLabel2)
        Me.Controls.Add(Me.Πρόταση_ΑLabel2)
        Me.Controls.Add(Me.Απάντηση_ΕLabel2)
        Me.Controls.Add(Me.Απάντηση_ΔLabel2)
        Me.Controls.Add(Me.Απάντηση_ΓLabel2)
        Me.Controls.Add(Me.Απάντηση_ΒLabel2)
        Me.Controls.Add(Me.Απάντηση_ΑLabel2)
        Me.Controls.Add(Me.ΟμάδαLabel2)
        Me.Controls.Add(Me.ΕνότηταLabel2)
        Me.Controls.Add(Me.ΑντιστοίχησηLabel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Επιλογή_ενότητας_ομάδαςToolStrip)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Πρόταση_ΑLabel)
        Me.Controls.Add(Me.Απάντηση_ΑLabel)
        Me.Controls.Add(Πρόταση_ΒLabel)
        Me.Controls.Add(Me.Απάντηση_ΒLabel)
        Me.Controls.Add(Πρόταση_ΓLabel)
        Me.Controls.Add(Me.Απάντηση_ΓLabel)
        Me.Controls.Add(Πρόταση_ΔLabel)
        Me.Controls.Add(Me.Απάντηση_ΔLabel)
        Me.Controls.Add(Πρόταση_ΕLabel)
        Me.Controls.Add(Me.Απάντηση_ΕLabel)
        Me.Controls.Add(Πρόταση_1Label)
        Me.Controls.Add(Πρόταση_2Label)
        Me.Controls.Add(Πρόταση_3Label)
        Me.Controls.Add(Πρόταση_4Label)
        Me.Controls.Add(Πρόταση_5Label)
        Me.Controls.Add(Κωδικός_μαθητήLabel)
        Me.Controls.Add(Me.Κωδικός_μαθητήTextBox)
        Me.Controls.Add(ΕπώνυμοLabel)
        Me.Controls.Add(Me.ΕπώνυμοTextBox)
        Me.Controls.Add(ΌνομαLabel)
        Me.Controls.Add(Me.ΌνομαTextBox)
        Me.Controls.Add(ΗμερομηνίαLabel)
        Me.Controls.Add(Me.ΗμερομηνίαDateTimePicker)
        Me.Controls.Add(ΑντιστοίχησηLabel)
        Me.Controls.Add(Me.Εισαγωγή_εξέτασηςBindingNavigator)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Red
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form10"
        Me.Text = "PAIRING EXAMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Εισαγωγή_εξέτασηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Εισαγωγή_εξέτασηςBindingNavigator.ResumeLayout(False)
        Me.Εισαγωγή_εξέτασηςBindingNavigator.PerformLayout()
        CType(Me.Εισαγωγή_εξέτασηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.ResumeLayout(False)
        Me.Επιλογή_ενότητας_ομάδαςToolStrip.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Εισαγωγή_εξέτασηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Εισαγωγή_εξέτασηςTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Εισαγωγή_εξέτασηςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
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
    Friend WithEvents Ασκήσεις_αντιστοίχησηςTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_αντιστοίχησηςTableAdapter
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΑLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΒLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΓLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΔLabel As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΕLabel As System.Windows.Forms.Label
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ΕνότηταToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΕνότηταToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ΟμάδαToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ΟμάδαToolStripTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Επιλογή_ενότητας_ομάδαςToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ΑντιστοίχησηLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel2 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΑLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΒLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΓLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΔLabel2 As System.Windows.Forms.Label
    Friend WithEvents Απάντηση_ΕLabel2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΑLabel2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΒLabel2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΓLabel2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΔLabel2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_ΕLabel2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_1Label2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_2Label2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_3Label2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_4Label2 As System.Windows.Forms.Label
    Friend WithEvents Πρόταση_5Label2 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel3 As System.Windows.Forms.Label
    Friend WithEvents ΕνότηταLabel1 As System.Windows.Forms.Label
    Friend WithEvents ΟμάδαLabel1 As System.Windows.Forms.Label
End Class
