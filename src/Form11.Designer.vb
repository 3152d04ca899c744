<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form11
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
        Dim ΟμάδαLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΑLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΑLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΒLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΒLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΓLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΓLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΔLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΔLabel As System.Windows.Forms.Label
        Dim Πρόταση_ΕLabel As System.Windows.Forms.Label
        Dim Απάντηση_ΕLabel As System.Windows.Forms.Label
        Dim Πρόταση_1Label As System.Windows.Forms.Label
        Dim Πρόταση_2Label As System.Windows.Forms.Label
        Dim Πρόταση_3Label As System.Windows.Forms.Label
        Dim Πρόταση_4Label As System.Windows.Forms.Label
        Dim Πρόταση_5Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form11))
        Dim ΕνότηταLabel As System.Windows.Forms.Label
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Ασκήσεις_αντιστοίχησηςBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_αντιστοίχησηςTableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΑTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΑTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΒTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΒTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΓTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΓTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΔTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΔTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_ΕTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση_ΕTextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_1TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_2TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_3TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_4TextBox = New System.Windows.Forms.TextBox()
        Me.Πρόταση_5TextBox = New System.Windows.Forms.TextBox()
        Me.Ασκήσεις_αντιστοίχησηςDataGridView = New System.Windows.Forms.DataGridView()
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
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Πρόταση_ΑLabel = New System.Windows.Forms.Label()
        Απάντηση_ΑLabel = New System.Windows.Forms.Label()
        Πρόταση_ΒLabel = New System.Windows.Forms.Label()
        Απάντηση_ΒLabel = New System.Windows.Forms.Label()
        Πρόταση_ΓLabel = New System.Windows.Forms.Label()
        Απάντηση_ΓLabel = New System.Windows.Forms.Label()
        Πρόταση_ΔLabel = New System.Windows.Forms.Label()
        Απάντηση_ΔLabel = New System.Windows.Forms.Label()
        Πρόταση_ΕLabel = New System.Windows.Forms.Label()
        Απάντηση_ΕLabel = New System.Windows.Forms.Label()
        Πρόταση_1Label = New System.Windows.Forms.Label()
        Πρόταση_2Label = New System.Windows.Forms.Label()
        Πρόταση_3Label = New System.Windows.Forms.Label()
        Πρόταση_4Label = New System.Windows.Forms.Label()
        Πρόταση_5Label = New System.Windows.Forms.Label()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.SuspendLayout()
        CType(Me.Ασκήσεις_αντιστοίχησηςDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ΟμάδαLabel
        '
        ΟμάδαLabel.AutoSize = True
        ΟμάδαLabel.BackColor = System.Drawing.Color.Transparent
        ΟμάδαLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΟμάδαLabel.ForeColor = System.Drawing.Color.Gold
        ΟμάδαLabel.Location = New System.Drawing.Point(59, 167)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel.TabIndex = 5
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Πρόταση_ΑLabel
        '
        Πρόταση_ΑLabel.AutoSize = True
        Πρόταση_ΑLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΑLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΑLabel.ForeColor = System.Drawing.Color.Gold
        Πρόταση_ΑLabel.Location = New System.Drawing.Point(20, 223)
        Πρόταση_ΑLabel.Name = "Πρόταση_ΑLabel"
        Πρόταση_ΑLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΑLabel.TabIndex = 7
        Πρόταση_ΑLabel.Text = "Proposal A:"
        '
        'Απάντηση_ΑLabel
        '
        Απάντηση_ΑLabel.AutoSize = True
        Απάντηση_ΑLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΑLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΑLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΑLabel.Location = New System.Drawing.Point(612, 226)
        Απάντηση_ΑLabel.Name = "Απάντηση_ΑLabel"
        Απάντηση_ΑLabel.Size = New System.Drawing.Size(76, 16)
        Απάντηση_ΑLabel.TabIndex = 9
        Απάντηση_ΑLabel.Text = "Answer A:"
        '
        'Πρόταση_ΒLabel
        '
        Πρόταση_ΒLabel.AutoSize = True
        Πρόταση_ΒLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΒLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΒLabel.ForeColor = System.Drawing.Color.Gold
        Πρόταση_ΒLabel.Location = New System.Drawing.Point(20, 275)
        Πρόταση_ΒLabel.Name = "Πρόταση_ΒLabel"
        Πρόταση_ΒLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΒLabel.TabIndex = 11
        Πρόταση_ΒLabel.Text = "Proposal B:"
        '
        'Απάντηση_ΒLabel
        '
        Απάντηση_ΒLabel.AutoSize = True
        Απάντηση_ΒLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΒLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΒLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΒLabel.Location = New System.Drawing.Point(612, 278)
        Απάντηση_ΒLabel.Name = "Απάντηση_ΒLabel"
        Απάντηση_ΒLabel.Size = New System.Drawing.Size(76, 16)
        Απάντηση_ΒLabel.TabIndex = 13
        Απάντηση_ΒLabel.Text = "Answer B:"
        '
        'Πρόταση_ΓLabel
        '
        Πρόταση_ΓLabel.AutoSize = True
        Πρόταση_ΓLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΓLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΓLabel.ForeColor = System.Drawing.Color.Gold
        Πρόταση_ΓLabel.Location = New System.Drawing.Point(20, 327)
        Πρόταση_ΓLabel.Name = "Πρόταση_ΓLabel"
        Πρόταση_ΓLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΓLabel.TabIndex = 15
        Πρόταση_ΓLabel.Text = "Proposal C:"
        '
        'Απάντηση_ΓLabel
        '
        Απάντηση_ΓLabel.AutoSize = True
        Απάντηση_ΓLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΓLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΓLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΓLabel.Location = New System.Drawing.Point(612, 330)
        Απάντηση_ΓLabel.Name = "Απάντηση_ΓLabel"
        Απάντηση_ΓLabel.Size = New System.Drawing.Size(76, 16)
        Απάντηση_ΓLabel.TabIndex = 17
        Απάντηση_ΓLabel.Text = "Answer C:"
        '
        'Πρόταση_ΔLabel
        '
        Πρόταση_ΔLabel.AutoSize = True
        Πρόταση_ΔLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΔLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΔLabel.ForeColor = System.Drawing.Color.Gold
        Πρόταση_ΔLabel.Location = New System.Drawing.Point(20, 379)
        Πρόταση_ΔLabel.Name = "Πρόταση_ΔLabel"
        Πρόταση_ΔLabel.Size = New System.Drawing.Size(90, 16)
        Πρόταση_ΔLabel.TabIndex = 19
        Πρόταση_ΔLabel.Text = "Proposal D:"
        '
        'Απάντηση_ΔLabel
        '
        Απάντηση_ΔLabel.AutoSize = True
        Απάντηση_ΔLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΔLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΔLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΔLabel.Location = New System.Drawing.Point(612, 382)
        Απάντηση_ΔLabel.Name = "Απάντηση_ΔLabel"
        Απάντηση_ΔLabel.Size = New System.Drawing.Size(77, 16)
        Απάντηση_ΔLabel.TabIndex = 21
        Απάντηση_ΔLabel.Text = "Answer D:"
        '
        'Πρόταση_ΕLabel
        '
        Πρόταση_ΕLabel.AutoSize = True
        Πρόταση_ΕLabel.BackColor = System.Drawing.Color.Transparent
        Πρόταση_ΕLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_ΕLabel.ForeColor = System.Drawing.Color.Gold
        Πρόταση_ΕLabel.Location = New System.Drawing.Point(20, 431)
        Πρόταση_ΕLabel.Name = "Πρόταση_ΕLabel"
        Πρόταση_ΕLabel.Size = New System.Drawing.Size(89, 16)
        Πρόταση_ΕLabel.TabIndex = 23
        Πρόταση_ΕLabel.Text = "Proposal E:"
        '
        'Απάντηση_ΕLabel
        '
        Απάντηση_ΕLabel.AutoSize = True
        Απάντηση_ΕLabel.BackColor = System.Drawing.Color.Transparent
        Απάντηση_ΕLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση_ΕLabel.ForeColor = System.Drawing.Color.Maroon
        Απάντηση_ΕLabel.Location = New System.Drawing.Point(612, 434)
        Απάντηση_ΕLabel.Name = "Απάντηση_ΕLabel"
        Απάντηση_ΕLabel.Size = New System.Drawing.Size(76, 16)
        Απάντηση_ΕLabel.TabIndex = 25
        Απάντηση_ΕLabel.Text = "Answer E:"
        '
        'Πρόταση_1Label
        '
        Πρόταση_1Label.AutoSize = True
        Πρόταση_1Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_1Label.ForeColor = System.Drawing.Color.Maroon
        Πρόταση_1Label.Location = New System.Drawing.Point(753, 223)
        Πρόταση_1Label.Name = "Πρόταση_1Label"
        Πρόταση_1Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_1Label.TabIndex = 27
        Πρόταση_1Label.Text = "Proposal 1:"
        '
        'Πρόταση_2Label
        '
        Πρόταση_2Label.AutoSize = True
        Πρόταση_2Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_2Label.ForeColor = System.Drawing.Color.Maroon
        Πρόταση_2Label.Location = New System.Drawing.Point(753, 275)
        Πρόταση_2Label.Name = "Πρόταση_2Label"
        Πρόταση_2Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_2Label.TabIndex = 29
        Πρόταση_2Label.Text = "Proposal 2:"
        '
        'Πρόταση_3Label
        '
        Πρόταση_3Label.AutoSize = True
        Πρόταση_3Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_3Label.ForeColor = System.Drawing.Color.Maroon
        Πρόταση_3Label.Location = New System.Drawing.Point(753, 324)
        Πρόταση_3Label.Name = "Πρόταση_3Label"
        Πρόταση_3Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_3Label.TabIndex = 31
        Πρόταση_3Label.Text = "Proposal 3:"
        '
        'Πρόταση_4Label
        '
        Πρόταση_4Label.AutoSize = True
        Πρόταση_4Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_4Label.ForeColor = System.Drawing.Color.Maroon
        Πρόταση_4Label.Location = New System.Drawing.Point(753, 379)
        Πρόταση_4Label.Name = "Πρόταση_4Label"
        Πρόταση_4Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_4Label.TabIndex = 33
        Πρόταση_4Label.Text = "Proposal 4:"
        '
        'Πρόταση_5Label
        '
        Πρόταση_5Label.AutoSize = True
        Πρόταση_5Label.BackColor = System.Drawing.Color.Transparent
        Πρόταση_5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Πρόταση_5Label.ForeColor = System.Drawing.Color.Maroon
        Πρόταση_5Label.Location = New System.Drawing.Point(753, 431)
        Πρόταση_5Label.Name = "Πρόταση_5Label"
        Πρόταση_5Label.Size = New System.Drawing.Size(87, 16)
        Πρόταση_5Label.TabIndex = 35
        Πρόταση_5Label.Text = "Proposal 5:"
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.Gold
        ΕνότηταLabel.Location = New System.Drawing.Point(59, 138)
        ΕνότηταLabel.Name = "ΕνότηταLabel"
        ΕνότηταLabel.Size = New System.Drawing.Size(61, 16)
        ΕνότηταLabel.TabIndex = 42
        ΕνότηταLabel.Text = "Course:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ασκήσεις_αντιστοίχησηςBindingSource
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.DataMember = "Ασκήσεις αντιστοίχησης"
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Ασκήσεις_αντιστοίχησηςTableAdapter
        '
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Nothing
        '
        'Ασκήσεις_αντιστοίχησηςBindingNavigator
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.AddNewItem = Nothing
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.BindingSource = Me.Ασκήσεις_αντιστοίχησηςBindingSource
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem})
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Name = "Ασκήσεις_αντιστοίχησηςBindingNavigator"
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Size = New System.Drawing.Size(1345, 25)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.TabIndex = 0
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.Text = "BindingNavigator1"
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
        'Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem
        '
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Image = CType(resources.GetObject("Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Name = "Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem"
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(129, 164)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(120, 22)
        Me.ΟμάδαTextBox.TabIndex = 6
        '
        'Πρόταση_ΑTextBox
        '
        Me.Πρόταση_ΑTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Α", True))
        Me.Πρόταση_ΑTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΑTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΑTextBox.Location = New System.Drawing.Point(129, 223)
        Me.Πρόταση_ΑTextBox.Multiline = True
        Me.Πρόταση_ΑTextBox.Name = "Πρόταση_ΑTextBox"
        Me.Πρόταση_ΑTextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_ΑTextBox.TabIndex = 8
        '
        'Απάντηση_ΑTextBox
        '
        Me.Απάντηση_ΑTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Α", True))
        Me.Απάντηση_ΑTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΑTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_ΑTextBox.Location = New System.Drawing.Point(688, 223)
        Me.Απάντηση_ΑTextBox.Name = "Απάντηση_ΑTextBox"
        Me.Απάντηση_ΑTextBox.Size = New System.Drawing.Size(38, 22)
        Me.Απάντηση_ΑTextBox.TabIndex = 10
        '
        'Πρόταση_ΒTextBox
        '
        Me.Πρόταση_ΒTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Β", True))
        Me.Πρόταση_ΒTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΒTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΒTextBox.Location = New System.Drawing.Point(129, 275)
        Me.Πρόταση_ΒTextBox.Multiline = True
        Me.Πρόταση_ΒTextBox.Name = "Πρόταση_ΒTextBox"
        Me.Πρόταση_ΒTextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_ΒTextBox.TabIndex = 12
        '
        'Απάντηση_ΒTextBox
        '
        Me.Απάντηση_ΒTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Β", True))
        Me.Απάντηση_ΒTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΒTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_ΒTextBox.Location = New System.Drawing.Point(688, 275)
        Me.Απάντηση_ΒTextBox.Name = "Απάντηση_ΒTextBox"
        Me.Απάντηση_ΒTextBox.Size = New System.Drawing.Size(38, 22)
        Me.Απάντηση_ΒTextBox.TabIndex = 14
        '
        'Πρόταση_ΓTextBox
        '
        Me.Πρόταση_ΓTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Γ", True))
        Me.Πρόταση_ΓTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΓTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΓTextBox.Location = New System.Drawing.Point(129, 327)
        Me.Πρόταση_ΓTextBox.Multiline = True
        Me.Πρόταση_ΓTextBox.Name = "Πρόταση_ΓTextBox"
        Me.Πρόταση_ΓTextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_ΓTextBox.TabIndex = 16
        '
        'Απάντηση_ΓTextBox
        '
        Me.Απάντηση_ΓTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Γ", True))
        Me.Απάντηση_ΓTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΓTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_ΓTextBox.Location = New System.Drawing.Point(688, 327)
        Me.Απάντηση_ΓTextBox.Name = "Απάντηση_ΓTextBox"
        Me.Απάντηση_ΓTextBox.Size = New System.Drawing.Size(38, 22)
        Me.Απάντηση_ΓTextBox.TabIndex = 18
        '
        'Πρόταση_ΔTextBox
        '
        Me.Πρόταση_ΔTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Δ", True))
        Me.Πρόταση_ΔTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΔTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΔTextBox.Location = New System.Drawing.Point(129, 379)
        Me.Πρόταση_ΔTextBox.Multiline = True
        Me.Πρόταση_ΔTextBox.Name = "Πρόταση_ΔTextBox"
        Me.Πρόταση_ΔTextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_ΔTextBox.TabIndex = 20
        '
        'Απάντηση_ΔTextBox
        '
        Me.Απάντηση_ΔTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Δ", True))
        Me.Απάντηση_ΔTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΔTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_ΔTextBox.Location = New System.Drawing.Point(688, 379)
        Me.Απάντηση_ΔTextBox.Name = "Απάντηση_ΔTextBox"
        Me.Απάντηση_ΔTextBox.Size = New System.Drawing.Size(38, 22)
        Me.Απάντηση_ΔTextBox.TabIndex = 22
        '
        'Πρόταση_ΕTextBox
        '
        Me.Πρόταση_ΕTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση Ε", True))
        Me.Πρόταση_ΕTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_ΕTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_ΕTextBox.Location = New System.Drawing.Point(129, 431)
        Me.Πρόταση_ΕTextBox.Multiline = True
        Me.Πρόταση_ΕTextBox.Name = "Πρόταση_ΕTextBox"
        Me.Πρόταση_ΕTextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_ΕTextBox.TabIndex = 24
        '
        'Απάντηση_ΕTextBox
        '
        Me.Απάντηση_ΕTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Απάντηση Ε", True))
        Me.Απάντηση_ΕTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση_ΕTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Απάντηση_ΕTextBox.Location = New System.Drawing.Point(688, 431)
        Me.Απάντηση_ΕTextBox.Name = "Απάντηση_ΕTextBox"
        Me.Απάντηση_ΕTextBox.Size = New System.Drawing.Size(38, 22)
        Me.Απάντηση_ΕTextBox.TabIndex = 26
        '
        'Πρόταση_1TextBox
        '
        Me.Πρόταση_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 1", True))
        Me.Πρόταση_1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_1TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_1TextBox.Location = New System.Drawing.Point(845, 223)
        Me.Πρόταση_1TextBox.Multiline = True
        Me.Πρόταση_1TextBox.Name = "Πρόταση_1TextBox"
        Me.Πρόταση_1TextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_1TextBox.TabIndex = 28
        '
        'Πρόταση_2TextBox
        '
        Me.Πρόταση_2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 2", True))
        Me.Πρόταση_2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_2TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_2TextBox.Location = New System.Drawing.Point(845, 275)
        Me.Πρόταση_2TextBox.Multiline = True
        Me.Πρόταση_2TextBox.Name = "Πρόταση_2TextBox"
        Me.Πρόταση_2TextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_2TextBox.TabIndex = 30
        '
        'Πρόταση_3TextBox
        '
        Me.Πρόταση_3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 3", True))
        Me.Πρόταση_3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_3TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_3TextBox.Location = New System.Drawing.Point(845, 327)
        Me.Πρόταση_3TextBox.Multiline = True
        Me.Πρόταση_3TextBox.Name = "Πρόταση_3TextBox"
        Me.Πρόταση_3TextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_3TextBox.TabIndex = 32
        '
        'Πρόταση_4TextBox
        '
        Me.Πρόταση_4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 4", True))
        Me.Πρόταση_4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_4TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_4TextBox.Location = New System.Drawing.Point(845, 379)
        Me.Πρόταση_4TextBox.Multiline = True
        Me.Πρόταση_4TextBox.Name = "Πρόταση_4TextBox"
        Me.Πρόταση_4TextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_4TextBox.TabIndex = 34
        '
        'Πρόταση_5TextBox
        '
        Me.Πρόταση_5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Πρόταση 5", True))
        Me.Πρόταση_5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Πρόταση_5TextBox.ForeColor = System.Drawing.Color.Maroon
        Me.Πρόταση_5TextBox.Location = New System.Drawing.Point(845, 431)
        Me.Πρόταση_5TextBox.Multiline = True
        Me.Πρόταση_5TextBox.Name = "Πρόταση_5TextBox"
        Me.Πρόταση_5TextBox.Size = New System.Drawing.Size(468, 46)
        Me.Πρόταση_5TextBox.TabIndex = 36
        '
        'Ασκήσεις_αντιστοίχησηςDataGridView
        '
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.AutoGenerateColumns = False
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.BackgroundColor = System.Drawing.Color.Moccasin
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.AllowUserToAddRows = False
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.DataSource = Me.Ασκήσεις_αντιστοίχησηςBindingSource
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.Location = New System.Drawing.Point(18, 558)
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.Name = "Ασκήσεις_αντιστοίχησηςDataGridView"
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.Size = New System.Drawing.Size(1295, 234)
        Me.Ασκήσεις_αντιστοίχησηςDataGridView.TabIndex = 37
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
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Πρόταση Α"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Proposal A"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Απάντηση Α"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Answer A"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Πρόταση Β"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Proposal B"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Απάντηση Β"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Answer B"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Πρόταση Γ"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Proposal C"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Απάντηση Γ"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Answer C"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Πρόταση Δ"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Proposal D"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Απάντηση Δ"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Answer D"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Πρόταση Ε"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Proposal E"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Απάντηση Ε"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Answer E"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Πρόταση 1"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Proposal 1"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Πρόταση 2"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Proposal 2"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Πρόταση 3"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Proposal 3"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Πρόταση 4"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Proposal 4"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Πρόταση 5"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Proposal 5"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(309, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 20)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "COLUMN I"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Maroon
        Me.Label2.Location = New System.Drawing.Point(619, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 40)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "       Correct Answer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Put a number 1 to 5) "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(1026, 183)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "COLUMN II"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(928, 499)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(298, 42)
        Me.Button2.TabIndex = 42
        Me.Button2.Text = "Save Exercise"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(195, 69)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(298, 42)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Ασκήσεις_αντιστοίχησηςBindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.ForeColor = System.Drawing.Color.Maroon
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(129, 135)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(120, 22)
        Me.ΕνότηταTextBox.TabIndex = 43
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(195, 499)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(298, 42)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "Export Table to Excel"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1069, 818)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(157, 42)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Form11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.OldLace
        Me.BackgroundImage = My.Resources.Resources.Fire
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(Me.ΕνότηταTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Ασκήσεις_αντιστοίχησηςDataGridView)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Me.ΟμάδαTextBox)
        Me.Controls.Add(Πρόταση_ΑLabel)
        Me.Controls.Add(Me.Πρόταση_ΑTextBox)
        Me.Controls.Add(Απάντηση_ΑLabel)
        Me.Controls.Add(Me.Απάντηση_ΑTextBox)
        Me.Controls.Add(Πρόταση_ΒLabel)
        Me.Controls.Add(Me.Πρόταση_ΒTextBox)
        Me.Controls.Add(Απάντηση_ΒLabel)
        Me.Controls.Add(Me.Απάντηση_ΒTextBox)
        Me.Controls.Add(Πρόταση_ΓLabel)
        Me.Controls.Add(Me.Πρόταση_ΓTextBox)
        Me.Controls.Add(Απάντηση_ΓLabel)
        Me.Controls.Add(Me.Απάντηση_ΓTextBox)
        Me.Controls.Add(Πρόταση_ΔLabel)
        Me.Controls.Add(Me.Πρόταση_ΔTextBox)
        Me.Controls.Add(Απάντηση_ΔLabel)
        Me.Controls.Add(Me.Απάντηση_ΔTextBox)
        Me.Controls.Add(Πρόταση_ΕLabel)
        Me.Controls.Add(Me.Πρόταση_ΕTextBox)
        Me.Controls.Add(Απάντηση_ΕLabel)
        Me.Controls.Add(Me.Απάντηση_ΕTextBox)
        Me.Controls.Add(Πρόταση_1Label)
        Me.Controls.Add(Me.Πρόταση_1TextBox)
        Me.Controls.Add(Πρόταση_2Label)
        Me.Controls.Add(Me.Πρόταση_2TextBox)
        Me.Controls.Add(Πρόταση_3Label)
        Me.Controls.Add(Me.Πρόταση_3TextBox)
        Me.Controls.Add(Πρόταση_4Label)
        Me.Controls.Add(Me.Πρόταση_4TextBox)
        Me.Controls.Add(Πρόταση_5Label)
        Me.Controls.Add(Me.Πρόταση_5TextBox)
        Me.Controls.Add(Me.Ασκήσεις_αντιστοίχησηςBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form11"
        Me.Text = "PAIRING EXERCISES UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ασκήσεις_αντιστοίχησηςBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.ResumeLayout(False)
        Me.Ασκήσεις_αντιστοίχησηςBindingNavigator.PerformLayout()
        CType(Me.Ασκήσεις_αντιστοίχησηςDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ασκήσεις_αντιστοίχησηςTableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Ασκήσεις_αντιστοίχησηςTableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΑTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΑTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΒTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΒTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΓTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΓTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΔTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΔTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_ΕTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση_ΕTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Πρόταση_5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ασκήσεις_αντιστοίχησηςDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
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
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
