<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form19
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
        Dim Όνομα_εικόναςLabel As System.Windows.Forms.Label
        Dim Απάντηση1Label As System.Windows.Forms.Label
        Dim Απάντηση2Label As System.Windows.Forms.Label
        Dim Απάντηση3Label As System.Windows.Forms.Label
        Dim Απάντηση4Label As System.Windows.Forms.Label
        Dim Απάντηση5Label As System.Windows.Forms.Label
        Dim Κενό1Label As System.Windows.Forms.Label
        Dim Κενό2Label As System.Windows.Forms.Label
        Dim Κενό3Label As System.Windows.Forms.Label
        Dim Κενό4Label As System.Windows.Forms.Label
        Dim Κενό5Label As System.Windows.Forms.Label
        Dim componentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form19))
        Dim PosY5Label As System.Windows.Forms.Label
        Dim PosX5Label As System.Windows.Forms.Label
        Dim PosY4Label As System.Windows.Forms.Label
        Dim PosX4Label As System.Windows.Forms.Label
        Dim PosY3Label As System.Windows.Forms.Label
        Dim PosX3Label As System.Windows.Forms.Label
        Dim PosY2Label As System.Windows.Forms.Label
        Dim PosX2Label As System.Windows.Forms.Label
        Dim PosY1Label As System.Windows.Forms.Label
        Dim PosX1Label As System.Windows.Forms.Label
        Me._MyDatabase_2DataSet = New FastQuizEN._MyDatabase_2DataSet()
        Me.Φωτοκουίζ_2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Φωτοκουίζ_2TableAdapter = New FastQuizEN._MyDatabase_2DataSetTableAdapters.Φωτοκουίζ_2TableAdapter()
        Me.TableAdapterManager = New FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager()
        Me.Φωτοκουίζ_2BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Φωτοκουίζ_2DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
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
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ΟμάδαTextBox = New System.Windows.Forms.TextBox()
        Me.ΕικόναPictureBox = New System.Windows.Forms.PictureBox()
        Me.Όνομα_εικόναςTextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση1TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση2TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση3TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση4TextBox = New System.Windows.Forms.TextBox()
        Me.Απάντηση5TextBox = New System.Windows.Forms.TextBox()
        Me.Κενό1Label1 = New System.Windows.Forms.Label()
        Me.Κενό2Label1 = New System.Windows.Forms.Label()
        Me.Κενό3Label1 = New System.Windows.Forms.Label()
        Me.Κενό4Label1 = New System.Windows.Forms.Label()
        Me.Κενό5Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.PosY5Label1 = New System.Windows.Forms.Label()
        Me.PosX5Label1 = New System.Windows.Forms.Label()
        Me.PosY4Label1 = New System.Windows.Forms.Label()
        Me.PosX4Label1 = New System.Windows.Forms.Label()
        Me.PosY3Label1 = New System.Windows.Forms.Label()
        Me.PosX3Label1 = New System.Windows.Forms.Label()
        Me.PosY2Label1 = New System.Windows.Forms.Label()
        Me.PosX2Label1 = New System.Windows.Forms.Label()
        Me.PosY1Label1 = New System.Windows.Forms.Label()
        Me.PosX1Label1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ΕνότηταTextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        ΕνότηταLabel = New System.Windows.Forms.Label()
        ΟμάδαLabel = New System.Windows.Forms.Label()
        Όνομα_εικόναςLabel = New System.Windows.Forms.Label()
        Απάντηση1Label = New System.Windows.Forms.Label()
        Απάντηση2Label = New System.Windows.Forms.Label()
        Απάντηση3Label = New System.Windows.Forms.Label()
        Απάντηση4Label = New System.Windows.Forms.Label()
        Απάντηση5Label = New System.Windows.Forms.Label()
        Κενό1Label = New System.Windows.Forms.Label()
        Κενό2Label = New System.Windows.Forms.Label()
        Κενό3Label = New System.Windows.Forms.Label()
        Κενό4Label = New System.Windows.Forms.Label()
        Κενό5Label = New System.Windows.Forms.Label()
        PosY5Label = New System.Windows.Forms.Label()
        PosX5Label = New System.Windows.Forms.Label()
        PosY4Label = New System.Windows.Forms.Label()
        PosX4Label = New System.Windows.Forms.Label()
        PosY3Label = New System.Windows.Forms.Label()
        PosX3Label = New System.Windows.Forms.Label()
        PosY2Label = New System.Windows.Forms.Label()
        PosX2Label = New System.Windows.Forms.Label()
        PosY1Label = New System.Windows.Forms.Label()
        PosX1Label = New System.Windows.Forms.Label()
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτοκουίζ_2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Φωτοκουίζ_2BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Φωτοκουίζ_2BindingNavigator.SuspendLayout()
        CType(Me.Φωτοκουίζ_2DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ΕικόναPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ΕνότηταLabel
        '
        ΕνότηταLabel.AutoSize = True
        ΕνότηταLabel.BackColor = System.Drawing.Color.Transparent
        ΕνότηταLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        ΕνότηταLabel.ForeColor = System.Drawing.Color.DarkBlue
        ΕνότηταLabel.Location = New System.Drawing.Point(992, 86)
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
        ΟμάδαLabel.ForeColor = System.Drawing.Color.DarkBlue
        ΟμάδαLabel.Location = New System.Drawing.Point(993, 112)
        ΟμάδαLabel.Name = "ΟμάδαLabel"
        ΟμάδαLabel.Size = New System.Drawing.Size(66, 16)
        ΟμάδαLabel.TabIndex = 6
        ΟμάδαLabel.Text = "Chapter:"
        '
        'Όνομα_εικόναςLabel
        '
        Όνομα_εικόναςLabel.AutoSize = True
        Όνομα_εικόναςLabel.BackColor = System.Drawing.Color.Transparent
        Όνομα_εικόναςLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Όνομα_εικόναςLabel.ForeColor = System.Drawing.Color.DarkBlue
        Όνομα_εικόναςLabel.Location = New System.Drawing.Point(991, 134)
        Όνομα_εικόναςLabel.Name = "Όνομα_εικόναςLabel"
        Όνομα_εικόναςLabel.Size = New System.Drawing.Size(120, 16)
        Όνομα_εικόναςLabel.TabIndex = 10
        Όνομα_εικόναςLabel.Text = "Image Question:"
        '
        'Απάντηση1Label
        '
        Απάντηση1Label.AutoSize = True
        Απάντηση1Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση1Label.ForeColor = System.Drawing.Color.DarkBlue
        Απάντηση1Label.Location = New System.Drawing.Point(990, 200)
        Απάντηση1Label.Name = "Απάντηση1Label"
        Απάντηση1Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση1Label.TabIndex = 12
        Απάντηση1Label.Text = "Answer 1:"
        '
        'Απάντηση2Label
        '
        Απάντηση2Label.AutoSize = True
        Απάντηση2Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση2Label.ForeColor = System.Drawing.Color.DarkBlue
        Απάντηση2Label.Location = New System.Drawing.Point(990, 226)
        Απάντηση2Label.Name = "Απάντηση2Label"
        Απάντηση2Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση2Label.TabIndex = 14
        Απάντηση2Label.Text = "Answer 2:"
        '
        'Απάντηση3Label
        '
        Απάντηση3Label.AutoSize = True
        Απάντηση3Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση3Label.ForeColor = System.Drawing.Color.DarkBlue
        Απάντηση3Label.Location = New System.Drawing.Point(990, 252)
        Απάντηση3Label.Name = "Απάντηση3Label"
        Απάντηση3Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση3Label.TabIndex = 16
        Απάντηση3Label.Text = "Answer 3:"
        '
        'Απάντηση4Label
        '
        Απάντηση4Label.AutoSize = True
        Απάντηση4Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση4Label.ForeColor = System.Drawing.Color.DarkBlue
        Απάντηση4Label.Location = New System.Drawing.Point(990, 278)
        Απάντηση4Label.Name = "Απάντηση4Label"
        Απάντηση4Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση4Label.TabIndex = 18
        Απάντηση4Label.Text = "Answer 4:"
        '
        'Απάντηση5Label
        '
        Απάντηση5Label.AutoSize = True
        Απάντηση5Label.BackColor = System.Drawing.Color.Transparent
        Απάντηση5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Απάντηση5Label.ForeColor = System.Drawing.Color.DarkBlue
        Απάντηση5Label.Location = New System.Drawing.Point(990, 304)
        Απάντηση5Label.Name = "Απάντηση5Label"
        Απάντηση5Label.Size = New System.Drawing.Size(74, 16)
        Απάντηση5Label.TabIndex = 20
        Απάντηση5Label.Text = "Answer 5:"
        '
        'Κενό1Label
        '
        Κενό1Label.AutoSize = True
        Κενό1Label.BackColor = System.Drawing.Color.Transparent
        Κενό1Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό1Label.ForeColor = System.Drawing.Color.Crimson
        Κενό1Label.Location = New System.Drawing.Point(991, 363)
        Κενό1Label.Name = "Κενό1Label"
        Κενό1Label.Size = New System.Drawing.Size(106, 16)
        Κενό1Label.TabIndex = 22
        Κενό1Label.Text = "Empty Field 1:"
        '
        'Κενό2Label
        '
        Κενό2Label.AutoSize = True
        Κενό2Label.BackColor = System.Drawing.Color.Transparent
        Κενό2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό2Label.ForeColor = System.Drawing.Color.Crimson
        Κενό2Label.Location = New System.Drawing.Point(991, 422)
        Κενό2Label.Name = "Κενό2Label"
        Κενό2Label.Size = New System.Drawing.Size(106, 16)
        Κενό2Label.TabIndex = 28
        Κενό2Label.Text = "Empty Field 2:"
        '
        'Κενό3Label
        '
        Κενό3Label.AutoSize = True
        Κενό3Label.BackColor = System.Drawing.Color.Transparent
        Κενό3Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό3Label.ForeColor = System.Drawing.Color.Crimson
        Κενό3Label.Location = New System.Drawing.Point(991, 481)
        Κενό3Label.Name = "Κενό3Label"
        Κενό3Label.Size = New System.Drawing.Size(106, 16)
        Κενό3Label.TabIndex = 34
        Κενό3Label.Text = "Empty Field 3:"
        '
        'Κενό4Label
        '
        Κενό4Label.AutoSize = True
        Κενό4Label.BackColor = System.Drawing.Color.Transparent
        Κενό4Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό4Label.ForeColor = System.Drawing.Color.Crimson
        Κενό4Label.Location = New System.Drawing.Point(991, 544)
        Κενό4Label.Name = "Κενό4Label"
        Κενό4Label.Size = New System.Drawing.Size(106, 16)
        Κενό4Label.TabIndex = 40
        Κενό4Label.Text = "Empty Field 4:"
        '
        'Κενό5Label
        '
        Κενό5Label.AutoSize = True
        Κενό5Label.BackColor = System.Drawing.Color.Transparent
        Κενό5Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Κενό5Label.ForeColor = System.Drawing.Color.Crimson
        Κενό5Label.Location = New System.Drawing.Point(992, 606)
        Κενό5Label.Name = "Κενό5Label"
        Κενό5Label.Size = New System.Drawing.Size(106, 16)
        Κενό5Label.TabIndex = 46
        Κενό5Label.Text = "Empty Field 5:"
        '
        'PosY5Label
        '
        PosY5Label.AutoSize = True
        PosY5Label.BackColor = System.Drawing.Color.Transparent
        PosY5Label.Location = New System.Drawing.Point(1213, 644)
        PosY5Label.Name = "PosY5Label"
        PosY5Label.Size = New System.Drawing.Size(44, 13)
        PosY5Label.TabIndex = 50
        PosY5Label.Text = "Pos Y5:"
        '
        'PosX5Label
        '
        PosX5Label.AutoSize = True
        PosX5Label.BackColor = System.Drawing.Color.Transparent
        PosX5Label.Location = New System.Drawing.Point(1110, 644)
        PosX5Label.Name = "PosX5Label"
        PosX5Label.Size = New System.Drawing.Size(44, 13)
        PosX5Label.TabIndex = 48
        PosX5Label.Text = "Pos X5:"
        '
        'PosY4Label
        '
        PosY4Label.AutoSize = True
        PosY4Label.BackColor = System.Drawing.Color.Transparent
        PosY4Label.Location = New System.Drawing.Point(1213, 581)
        PosY4Label.Name = "PosY4Label"
        PosY4Label.Size = New System.Drawing.Size(44, 13)
        PosY4Label.TabIndex = 44
        PosY4Label.Text = "Pos Y4:"
        '
        'PosX4Label
        '
        PosX4Label.AutoSize = True
        PosX4Label.BackColor = System.Drawing.Color.Transparent
        PosX4Label.Location = New System.Drawing.Point(1110, 581)
        PosX4Label.Name = "PosX4Label"
        PosX4Label.Size = New System.Drawing.Size(44, 13)
        PosX4Label.TabIndex = 42
        PosX4Label.Text = "Pos X4:"
        '
        'PosY3Label
        '
        PosY3Label.AutoSize = True
        PosY3Label.BackColor = System.Drawing.Color.Transparent
        PosY3Label.Location = New System.Drawing.Point(1213, 518)
        PosY3Label.Name = "PosY3Label"
        PosY3Label.Size = New System.Drawing.Size(44, 13)
        PosY3Label.TabIndex = 38
        PosY3Label.Text = "Pos Y3:"
        '
        'PosX3Label
        '
        PosX3Label.AutoSize = True
        PosX3Label.BackColor = System.Drawing.Color.Transparent
        PosX3Label.Location = New System.Drawing.Point(1110, 518)
        PosX3Label.Name = "PosX3Label"
        PosX3Label.Size = New System.Drawing.Size(44, 13)
        PosX3Label.TabIndex = 36
        PosX3Label.Text = "Pos X3:"
        '
        'PosY2Label
        '
        PosY2Label.AutoSize = True
        PosY2Label.BackColor = System.Drawing.Color.Transparent
        PosY2Label.Location = New System.Drawing.Point(1214, 457)
        PosY2Label.Name = "PosY2Label"
        PosY2Label.Size = New System.Drawing.Size(44, 13)
        PosY2Label.TabIndex = 32
        PosY2Label.Text = "Pos Y2:"
        '
        'PosX2Label
        '
        PosX2Label.AutoSize = True
        PosX2Label.BackColor = System.Drawing.Color.Transparent
        PosX2Label.Location = New System.Drawing.Point(1109, 457)
        PosX2Label.Name = "PosX2Label"
        PosX2Label.Size = New System.Drawing.Size(44, 13)
        PosX2Label.TabIndex = 30
        PosX2Label.Text = "Pos X2:"
        '
        'PosY1Label
        '
        PosY1Label.AutoSize = True
        PosY1Label.BackColor = System.Drawing.Color.Transparent
        PosY1Label.Location = New System.Drawing.Point(1212, 399)
        PosY1Label.Name = "PosY1Label"
        PosY1Label.Size = New System.Drawing.Size(44, 13)
        PosY1Label.TabIndex = 26
        PosY1Label.Text = "Pos Y1:"
        '
        'PosX1Label
        '
        PosX1Label.AutoSize = True
        PosX1Label.BackColor = System.Drawing.Color.Transparent
        PosX1Label.Location = New System.Drawing.Point(1109, 399)
        PosX1Label.Name = "PosX1Label"
        PosX1Label.Size = New System.Drawing.Size(44, 13)
        PosX1Label.TabIndex = 24
        PosX1Label.Text = "Pos X1:"
        '
        '_MyDatabase_2DataSet
        '
        Me._MyDatabase_2DataSet.DataSetName = "_MyDatabase_2DataSet"
        Me._MyDatabase_2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Φωτοκουίζ_2BindingSource
        '
        Me.Φωτοκουίζ_2BindingSource.DataMember = "Φωτοκουίζ 2"
        Me.Φωτοκουίζ_2BindingSource.DataSource = Me._MyDatabase_2DataSet
        '
        'Φωτοκουίζ_2TableAdapter
        '
        Me.Φωτοκουίζ_2TableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.Εισαγωγή_εξέτασηςTableAdapter = Nothing
        Me.TableAdapterManager.Εισαγωγή_ΜαθητώνTableAdapter = Nothing
        Me.TableAdapterManager.Φωτοκουίζ_2TableAdapter = Me.Φωτοκουίζ_2TableAdapter
        '
        'Φωτοκουίζ_2BindingNavigator
        '
        Me.Φωτοκουίζ_2BindingNavigator.AddNewItem = Nothing
        Me.Φωτοκουίζ_2BindingNavigator.BindingSource = Me.Φωτοκουίζ_2BindingSource
        Me.Φωτοκουίζ_2BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Φωτοκουίζ_2BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Φωτοκουίζ_2BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.Φωτοκουίζ_2BindingNavigatorSaveItem})
        Me.Φωτοκουίζ_2BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Φωτοκουίζ_2BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Φωτοκουίζ_2BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Φωτοκουίζ_2BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Φωτοκουίζ_2BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Φωτοκουίζ_2BindingNavigator.Name = "Φωτοκουίζ_2BindingNavigator"
        Me.Φωτοκουίζ_2BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Φωτοκουίζ_2BindingNavigator.Size = New System.Drawing.Size(1345, 25)
        Me.Φωτοκουίζ_2BindingNavigator.TabIndex = 0
        Me.Φωτοκουίζ_2BindingNavigator.Text = "BindingNavigator1"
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
        Me.BindingNavigatorDeleteItem.Image = CType(componentResourceManager.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(componentResourceManager.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(componentResourceManager.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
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
        Me.BindingNavigatorMoveNextItem.Image = CType(componentResourceManager.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(componentResourceManager.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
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
        'Φωτοκουίζ_2BindingNavigatorSaveItem
        '
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Image = CType(componentResourceManager.GetObject("Φωτοκουίζ_2BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Name = "Φωτοκουίζ_2BindingNavigatorSaveItem"
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Φωτοκουίζ_2BindingNavigatorSaveItem.Text = "Save Data"
        '
        'Φωτοκουίζ_2DataGridView
        '
        Me.Φωτοκουίζ_2DataGridView.AutoGenerateColumns = False
        Me.Φωτοκουίζ_2DataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.Φωτοκουίζ_2DataGridView.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Φωτοκουίζ_2DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Φωτοκουίζ_2DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.Φωτοκουίζ_2DataGridView.AllowUserToAddRows = False
        Me.Φωτοκουίζ_2DataGridView.DataSource = Me.Φωτοκουίζ_2BindingSource
        Me.Φωτοκουίζ_2DataGridView.Location = New System.Drawing.Point(12, 721)
        Me.Φωτοκουίζ_2DataGridView.Name = "Φωτοκουίζ_2DataGridView"
        Me.Φωτοκουίζ_2DataGridView.RowTemplate.DividerHeight = 1
        Me.Φωτοκουίζ_2DataGridView.RowTemplate.Height = 30
        Me.Φωτοκουίζ_2DataGridView.Size = New System.Drawing.Size(1286, 220)
        Me.Φωτοκουίζ_2DataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Κωδικός"
        Me.DataGridViewTextBoxColumn1.FillWeight = 201.1263!
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID Exercise"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 79
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Ενότητα"
        Me.DataGridViewTextBoxColumn2.FillWeight = 187.1766!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Course"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 65
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Ομάδα"
        Me.DataGridViewTextBoxColumn3.FillWeight = 173.0619!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Chapter"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 69
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Εικόνα"
        Me.DataGridViewImageColumn1.HeaderText = "Image"
        Me.DataGridViewImageColumn1.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Width = 42
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Όνομα εικόνας"
        Me.DataGridViewTextBoxColumn4.FillWeight = 150.8919!
        Me.DataGridViewTextBoxColumn4.HeaderText = "Image Question"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 97
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Απάντηση1"
        Me.DataGridViewTextBoxColumn5.FillWeight = 138.8085!
        Me.DataGridViewTextBoxColumn5.HeaderText = "Answer 1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 70
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Απάντηση2"
        Me.DataGridViewTextBoxColumn6.FillWeight = 130.7525!
        Me.DataGridViewTextBoxColumn6.HeaderText = "Answer 2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 70
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Απάντηση3"
        Me.DataGridViewTextBoxColumn7.FillWeight = 120.6873!
        Me.DataGridViewTextBoxColumn7.HeaderText = "Answer 3"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 70
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Απάντηση4"
        Me.DataGridViewTextBoxColumn8.FillWeight = 114.6474!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Answer 4"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 70
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Απάντηση5"
        Me.DataGridViewTextBoxColumn9.FillWeight = 106.5975!
        Me.DataGridViewTextBoxColumn9.HeaderText = "Answer 5"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 70
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Κενό1"
        Me.DataGridViewTextBoxColumn10.FillWeight = 98.46629!
        Me.DataGridViewTextBoxColumn10.HeaderText = "Empty Field 1"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 79
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "PosX1"
        Me.DataGridViewTextBoxColumn11.FillWeight = 92.51256!
        Me.DataGridViewTextBoxColumn11.HeaderText = "PosX1"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 63
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "PosY1"
        Me.DataGridViewTextBoxColumn12.FillWeight = 88.56212!
        Me.DataGridViewTextBoxColumn12.HeaderText = "PosY1"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 63
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Κενό2"
        Me.DataGridViewTextBoxColumn13.FillWeight = 80.44247!
        Me.DataGridViewTextBoxColumn13.HeaderText = "Empty Field 2"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 79
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "PosX2"
        Me.DataGridViewTextBoxColumn14.FillWeight = 78.49547!
        Me.DataGridViewTextBoxColumn14.HeaderText = "PosX2"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 63
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "PosY2"
        Me.DataGridViewTextBoxColumn15.FillWeight = 72.39645!
        Me.DataGridViewTextBoxColumn15.HeaderText = "PosY2"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 63
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Κενό3"
        Me.DataGridViewTextBoxColumn16.FillWeight = 68.37387!
        Me.DataGridViewTextBoxColumn16.HeaderText = "Empty Field 3"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 79
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "PosX3"
        Me.DataGridViewTextBoxColumn17.FillWeight = 64.35147!
        Me.DataGridViewTextBoxColumn17.HeaderText = "PosX3"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 63
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "PosY3"
        Me.DataGridViewTextBoxColumn18.FillWeight = 62.2888!
        Me.DataGridViewTextBoxColumn18.HeaderText = "PosY3"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 63
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Κενό4"
        Me.DataGridViewTextBoxColumn19.FillWeight = 58.26993!
        Me.DataGridViewTextBoxColumn19.HeaderText = "Empty Field 4"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 79
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "PosX4"
        Me.DataGridViewTextBoxColumn20.FillWeight = 54.25117!
        Me.DataGridViewTextBoxColumn20.HeaderText = "PosX4"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 63
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "PosY4"
        Me.DataGridViewTextBoxColumn21.FillWeight = 54.25107!
        Me.DataGridViewTextBoxColumn21.HeaderText = "PosY4"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 63
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "Κενό5"
        Me.DataGridViewTextBoxColumn22.FillWeight = 48.1835!
        Me.DataGridViewTextBoxColumn22.HeaderText = "Empty Field 5"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 79
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "PosX5"
        Me.DataGridViewTextBoxColumn23.FillWeight = 48.22302!
        Me.DataGridViewTextBoxColumn23.HeaderText = "PosX5"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 63
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "PosY5"
        Me.DataGridViewTextBoxColumn24.FillWeight = 46.21372!
        Me.DataGridViewTextBoxColumn24.HeaderText = "PosY5"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 63
        '
        'ΟμάδαTextBox
        '
        Me.ΟμάδαTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Ομάδα", True))
        Me.ΟμάδαTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΟμάδαTextBox.Location = New System.Drawing.Point(1113, 106)
        Me.ΟμάδαTextBox.Name = "ΟμάδαTextBox"
        Me.ΟμάδαTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ΟμάδαTextBox.TabIndex = 7
        '
        'ΕικόναPictureBox
        '
        Me.ΕικόναPictureBox.DataBindings.Add("Image", Me.Φωτοκουίζ_2BindingSource, "Εικόνα", True)
        Me.ΕικόναPictureBox.Location = New System.Drawing.Point(12, 120)
        Me.ΕικόναPictureBox.Name = "ΕικόναPictureBox"
        Me.ΕικόναPictureBox.Size = New System.Drawing.Size(950, 550)
        Me.ΕικόναPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ΕικόναPictureBox.TabIndex = 9
        Me.ΕικόναPictureBox.TabStop = False
        '
        'Όνομα_εικόναςTextBox
        '
        Me.Όνομα_εικόναςTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Όνομα εικόνας", True))
        Me.Όνομα_εικόναςTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Όνομα_εικόναςTextBox.Location = New System.Drawing.Point(1113, 132)
        Me.Όνομα_εικόναςTextBox.Multiline = True
        Me.Όνομα_εικόναςTextBox.Name = "Όνομα_εικόναςTextBox"
        Me.Όνομα_εικόναςTextBox.Size = New System.Drawing.Size(201, 60)
        Me.Όνομα_εικόναςTextBox.TabIndex = 11
        '
        'Απάντηση1TextBox
        '
        Me.Απάντηση1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση1", True))
        Me.Απάντηση1TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση1TextBox.Location = New System.Drawing.Point(1112, 198)
        Me.Απάντηση1TextBox.Multiline = True
        Me.Απάντηση1TextBox.Name = "Απάντηση1TextBox"
        Me.Απάντηση1TextBox.Size = New System.Drawing.Size(201, 20)
        Me.Απάντηση1TextBox.TabIndex = 13
        '
        'Απάντηση2TextBox
        '
        Me.Απάντηση2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση2", True))
        Me.Απάντηση2TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση2TextBox.Location = New System.Drawing.Point(1112, 224)
        Me.Απάντηση2TextBox.Multiline = True
        Me.Απάντηση2TextBox.Name = "Απάντηση2TextBox"
        Me.Απάντηση2TextBox.Size = New System.Drawing.Size(201, 20)
        Me.Απάντηση2TextBox.TabIndex = 15
        '
        'Απάντηση3TextBox
        '
        Me.Απάντηση3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση3", True))
        Me.Απάντηση3TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση3TextBox.Location = New System.Drawing.Point(1112, 250)
        Me.Απάντηση3TextBox.Multiline = True
        Me.Απάντηση3TextBox.Name = "Απάντηση3TextBox"
        Me.Απάντηση3TextBox.Size = New System.Drawing.Size(201, 20)
        Me.Απάντηση3TextBox.TabIndex = 17
        '
        'Απάντηση4TextBox
        '
        Me.Απάντηση4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση4", True))
        Me.Απάντηση4TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση4TextBox.Location = New System.Drawing.Point(1112, 276)
        Me.Απάντηση4TextBox.Multiline = True
        Me.Απάντηση4TextBox.Name = "Απάντηση4TextBox"
        Me.Απάντηση4TextBox.Size = New System.Drawing.Size(201, 20)
        Me.Απάντηση4TextBox.TabIndex = 19
        '
        'Απάντηση5TextBox
        '
        Me.Απάντηση5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Απάντηση5", True))
        Me.Απάντηση5TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Απάντηση5TextBox.Location = New System.Drawing.Point(1112, 302)
        Me.Απάντηση5TextBox.Multiline = True
        Me.Απάντηση5TextBox.Name = "Απάντηση5TextBox"
        Me.Απάντηση5TextBox.Size = New System.Drawing.Size(201, 20)
        Me.Απάντηση5TextBox.TabIndex = 21
        '
        'Κενό1Label1
        '
        Me.Κενό1Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό1", True))
        Me.Κενό1Label1.Location = New System.Drawing.Point(1103, 364)
        Me.Κενό1Label1.Name = "Κενό1Label1"
        Me.Κενό1Label1.Size = New System.Drawing.Size(211, 23)
        Me.Κενό1Label1.TabIndex = 23
        '
        'Κενό2Label1
        '
        Me.Κενό2Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό2", True))
        Me.Κενό2Label1.Location = New System.Drawing.Point(1103, 422)
        Me.Κενό2Label1.Name = "Κενό2Label1"
        Me.Κενό2Label1.Size = New System.Drawing.Size(211, 23)
        Me.Κενό2Label1.TabIndex = 29
        '
        'Κενό3Label1
        '
        Me.Κενό3Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό3", True))
        Me.Κενό3Label1.Location = New System.Drawing.Point(1103, 482)
        Me.Κενό3Label1.Name = "Κενό3Label1"
        Me.Κενό3Label1.Size = New System.Drawing.Size(211, 23)
        Me.Κενό3Label1.TabIndex = 35
        '
        'Κενό4Label1
        '
        Me.Κενό4Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό4", True))
        Me.Κενό4Label1.Location = New System.Drawing.Point(1103, 545)
        Me.Κενό4Label1.Name = "Κενό4Label1"
        Me.Κενό4Label1.Size = New System.Drawing.Size(211, 23)
        Me.Κενό4Label1.TabIndex = 41
        '
        'Κενό5Label1
        '
        Me.Κενό5Label1.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Κενό5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Κενό5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Κενό5", True))
        Me.Κενό5Label1.Location = New System.Drawing.Point(1103, 607)
        Me.Κενό5Label1.Name = "Κενό5Label1"
        Me.Κενό5Label1.Size = New System.Drawing.Size(211, 23)
        Me.Κενό5Label1.TabIndex = 47
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(30, 47)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(282, 36)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "Insert New Exercise"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(680, 47)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(282, 36)
        Me.Button2.TabIndex = 53
        Me.Button2.Text = "Save Exercise"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(352, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(282, 28)
        Me.Button3.TabIndex = 54
        Me.Button3.Text = "Enter Image"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(1125, 948)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(152, 37)
        Me.Button4.TabIndex = 55
        Me.Button4.Text = "Exit"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PosY5Label1
        '
        Me.PosY5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosY5Label1.Location = New System.Drawing.Point(1265, 644)
        Me.PosY5Label1.Name = "PosY5Label1"
        Me.PosY5Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosY5Label1.TabIndex = 51
        '
        'PosX5Label1
        '
        Me.PosX5Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX5Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosX5Label1.Location = New System.Drawing.Point(1162, 644)
        Me.PosX5Label1.Name = "PosX5Label1"
        Me.PosX5Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosX5Label1.TabIndex = 49
        '
        'PosY4Label1
        '
        Me.PosY4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosY4Label1.Location = New System.Drawing.Point(1265, 581)
        Me.PosY4Label1.Name = "PosY4Label1"
        Me.PosY4Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosY4Label1.TabIndex = 45
        '
        'PosX4Label1
        '
        Me.PosX4Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX4Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosX4Label1.Location = New System.Drawing.Point(1162, 581)
        Me.PosX4Label1.Name = "PosX4Label1"
        Me.PosX4Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosX4Label1.TabIndex = 43
        '
        'PosY3Label1
        '
        Me.PosY3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosY3Label1.Location = New System.Drawing.Point(1265, 518)
        Me.PosY3Label1.Name = "PosY3Label1"
        Me.PosY3Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosY3Label1.TabIndex = 39
        '
        'PosX3Label1
        '
        Me.PosX3Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX3Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosX3Label1.Location = New System.Drawing.Point(1162, 518)
        Me.PosX3Label1.Name = "PosX3Label1"
        Me.PosX3Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosX3Label1.TabIndex = 37
        '
        'PosY2Label1
        '
        Me.PosY2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosY2Label1.Location = New System.Drawing.Point(1266, 456)
        Me.PosY2Label1.Name = "PosY2Label1"
        Me.PosY2Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosY2Label1.TabIndex = 33
        '
        'PosX2Label1
        '
        Me.PosX2Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX2Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosX2Label1.Location = New System.Drawing.Point(1161, 456)
        Me.PosX2Label1.Name = "PosX2Label1"
        Me.PosX2Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosX2Label1.TabIndex = 31
        '
        'PosY1Label1
        '
        Me.PosY1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosY1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosY1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosY1Label1.Location = New System.Drawing.Point(1264, 398)
        Me.PosY1Label1.Name = "PosY1Label1"
        Me.PosY1Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosY1Label1.TabIndex = 27
        '
        'PosX1Label1
        '
        Me.PosX1Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PosX1Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "PosX1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PosX1Label1.Location = New System.Drawing.Point(1161, 398)
        Me.PosX1Label1.Name = "PosX1Label1"
        Me.PosX1Label1.Size = New System.Drawing.Size(47, 13)
        Me.PosX1Label1.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Crimson
        Me.Label1.Location = New System.Drawing.Point(992, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(339, 18)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "Drag and drop the empty fields in the image:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(1059, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 20)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Fill in the empty fields:"
        '
        'ΕνότηταTextBox
        '
        Me.ΕνότηταTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Φωτοκουίζ_2BindingSource, "Ενότητα", True))
        Me.ΕνότηταTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.ΕνότηταTextBox.Location = New System.Drawing.Point(1113, 80)
        Me.ΕνότηταTextBox.Name = "ΕνότηταTextBox"
        Me.ΕνότηταTextBox.Size = New System.Drawing.Size(100, 22)
        Me.ΕνότηταTextBox.TabIndex = 58
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(370, 676)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(264, 39)
        Me.Button5.TabIndex = 60
        Me.Button5.Text = "Show Empty Fields"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Form19
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackgroundImage = My.Resources.Resources.Ice_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1362, 741)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Φωτοκουίζ_2DataGridView)
        Me.Controls.Add(Me.ΕνότηταTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Κενό3Label1)
        Me.Controls.Add(Me.Κενό4Label1)
        Me.Controls.Add(Me.Κενό5Label1)
        Me.Controls.Add(Me.Κενό2Label1)
        Me.Controls.Add(Me.Κενό1Label1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(ΕνότηταLabel)
        Me.Controls.Add(ΟμάδαLabel)
        Me.Controls.Add(Me.ΟμάδαTextBox)
        Me.Controls.Add(Me.ΕικόναPictureBox)
        Me.Controls.Add(Όνομα_εικόναςLabel)
        Me.Controls.Add(Me.Όνομα_εικόναςTextBox)
        Me.Controls.Add(Απάντηση1Label)
        Me.Controls.Add(Me.Απάντηση1TextBox)
        Me.Controls.Add(Απάντηση2Label)
        Me.Controls.Add(Me.Απάντηση2TextBox)
        Me.Controls.Add(Απάντηση3Label)
        Me.Controls.Add(Me.Απάντηση3TextBox)
        Me.Controls.Add(Απάντηση4Label)
        Me.Controls.Add(Me.Απάντηση4TextBox)
        Me.Controls.Add(Απάντηση5Label)
        Me.Controls.Add(Me.Απάντηση5TextBox)
        Me.Controls.Add(Κενό1Label)
        Me.Controls.Add(PosX1Label)
        Me.Controls.Add(Me.PosX1Label1)
        Me.Controls.Add(PosY1Label)
        Me.Controls.Add(Me.PosY1Label1)
        Me.Controls.Add(Κενό2Label)
        Me.Controls.Add(PosX2Label)
        Me.Controls.Add(Me.PosX2Label1)
        Me.Controls.Add(PosY2Label)
        Me.Controls.Add(Me.PosY2Label1)
        Me.Controls.Add(Κενό3Label)
        Me.Controls.Add(PosX3Label)
        Me.Controls.Add(Me.PosX3Label1)
        Me.Controls.Add(PosY3Label)
        Me.Controls.Add(Me.PosY3Label1)
        Me.Controls.Add(Κενό4Label)
        Me.Controls.Add(PosX4Label)
        Me.Controls.Add(Me.PosX4Label1)
        Me.Controls.Add(PosY4Label)
        Me.Controls.Add(Me.PosY4Label1)
        Me.Controls.Add(Κενό5Label)
        Me.Controls.Add(PosX5Label)
        Me.Controls.Add(Me.PosX5Label1)
        Me.Controls.Add(PosY5Label)
        Me.Controls.Add(Me.PosY5Label1)
        Me.Controls.Add(Me.Φωτοκουίζ_2BindingNavigator)
        Me.DoubleBuffered = True
        Me.Icon = CType(componentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form19"
        Me.Text = "PHOTOQUIZ 2 UPDATE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me._MyDatabase_2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτοκουίζ_2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Φωτοκουίζ_2BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Φωτοκουίζ_2BindingNavigator.ResumeLayout(False)
        Me.Φωτοκουίζ_2BindingNavigator.PerformLayout()
        CType(Me.Φωτοκουίζ_2DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ΕικόναPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _MyDatabase_2DataSet As FastQuizEN._MyDatabase_2DataSet
    Friend WithEvents Φωτοκουίζ_2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Φωτοκουίζ_2TableAdapter As FastQuizEN._MyDatabase_2DataSetTableAdapters.Φωτοκουίζ_2TableAdapter
    Friend WithEvents TableAdapterManager As FastQuizEN._MyDatabase_2DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Φωτοκουίζ_2BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Φωτοκουίζ_2BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Φωτοκουίζ_2DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ΟμάδαTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ΕικόναPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Όνομα_εικόναςTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Απάντηση5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Κενό1Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό2Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό3Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό4Label1 As System.Windows.Forms.Label
    Friend WithEvents Κενό5Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PosY5Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX5Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY4Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX4Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY3Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX3Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY2Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX2Label1 As System.Windows.Forms.Label
    Friend WithEvents PosY1Label1 As System.Windows.Forms.Label
    Friend WithEvents PosX1Label1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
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
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ΕνότηταTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
