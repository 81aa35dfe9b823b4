Partial Class FrmMain
	Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
		Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.ViewSet = New System.Windows.Forms.DataGridView
		Me.Label4 = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.ButFile = New System.Windows.Forms.Button
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.CkLog = New System.Windows.Forms.CheckBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.ButOpen = New System.Windows.Forms.Button
		Me.PictureBox2 = New System.Windows.Forms.PictureBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.PictureBox1 = New System.Windows.Forms.PictureBox
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.TxtPo1 = New System.Windows.Forms.TextBox
		Me.CbSN1 = New System.Windows.Forms.ComboBox
		Me.CbWL1 = New System.Windows.Forms.ComboBox
		Me.TxtPo2 = New System.Windows.Forms.TextBox
		Me.CbSN2 = New System.Windows.Forms.ComboBox
		Me.CbWL2 = New System.Windows.Forms.ComboBox
		Me.TxtPo3 = New System.Windows.Forms.TextBox
		Me.CbSN3 = New System.Windows.Forms.ComboBox
		Me.CbWL3 = New System.Windows.Forms.ComboBox
		Me.TxtPo4 = New System.Windows.Forms.TextBox
		Me.CbSN4 = New System.Windows.Forms.ComboBox
		Me.CbWL4 = New System.Windows.Forms.ComboBox
		Me.TxtPo5 = New System.Windows.Forms.TextBox
		Me.CbSN5 = New System.Windows.Forms.ComboBox
		Me.CbWL5 = New System.Windows.Forms.ComboBox
		Me.TxtPo6 = New System.Windows.Forms.TextBox
		Me.CbSN6 = New System.Windows.Forms.ComboBox
		Me.CbWL6 = New System.Windows.Forms.ComboBox
		Me.TxtPo7 = New System.Windows.Forms.TextBox
		Me.CbSN7 = New System.Windows.Forms.ComboBox
		Me.CbWL7 = New System.Windows.Forms.ComboBox
		Me.TxtPo8 = New System.Windows.Forms.TextBox
		Me.CbSN8 = New System.Windows.Forms.ComboBox
		Me.CbWL8 = New System.Windows.Forms.ComboBox
		Me.TxtPo9 = New System.Windows.Forms.TextBox
		Me.CbWL9 = New System.Windows.Forms.ComboBox
		Me.CbSN9 = New System.Windows.Forms.ComboBox
		Me.TxtPo10 = New System.Windows.Forms.TextBox
		Me.CbSN10 = New System.Windows.Forms.ComboBox
		Me.CbWL10 = New System.Windows.Forms.ComboBox
		Me.TxtPo11 = New System.Windows.Forms.TextBox
		Me.CbSN11 = New System.Windows.Forms.ComboBox
		Me.CbWL11 = New System.Windows.Forms.ComboBox
		Me.TxtPo12 = New System.Windows.Forms.TextBox
		Me.CbSN12 = New System.Windows.Forms.ComboBox
		Me.CbWL12 = New System.Windows.Forms.ComboBox
		Me.CbWL13 = New System.Windows.Forms.ComboBox
		Me.CbSN13 = New System.Windows.Forms.ComboBox
		Me.TxtPo13 = New System.Windows.Forms.TextBox
		Me.CbWL14 = New System.Windows.Forms.ComboBox
		Me.CbSN14 = New System.Windows.Forms.ComboBox
		Me.TxtPo14 = New System.Windows.Forms.TextBox
		Me.CbWL15 = New System.Windows.Forms.ComboBox
		Me.CbSN15 = New System.Windows.Forms.ComboBox
		Me.TxtPo15 = New System.Windows.Forms.TextBox
		Me.CbWL16 = New System.Windows.Forms.ComboBox
		Me.CbSN16 = New System.Windows.Forms.ComboBox
		Me.TxtPo16 = New System.Windows.Forms.TextBox
		Me.CbWL17 = New System.Windows.Forms.ComboBox
		Me.CbSN17 = New System.Windows.Forms.ComboBox
		Me.TxtPo17 = New System.Windows.Forms.TextBox
		Me.CbWL18 = New System.Windows.Forms.ComboBox
		Me.CbSN18 = New System.Windows.Forms.ComboBox
		Me.TxtPo18 = New System.Windows.Forms.TextBox
		Me.CbWL19 = New System.Windows.Forms.ComboBox
		Me.CbSN19 = New System.Windows.Forms.ComboBox
		Me.TxtPo19 = New System.Windows.Forms.TextBox
		Me.CbWL20 = New System.Windows.Forms.ComboBox
		Me.CbSN20 = New System.Windows.Forms.ComboBox
		Me.TxtPo20 = New System.Windows.Forms.TextBox
		Me.CbWL21 = New System.Windows.Forms.ComboBox
		Me.CbSN21 = New System.Windows.Forms.ComboBox
		Me.TxtPo21 = New System.Windows.Forms.TextBox
		Me.CbWL22 = New System.Windows.Forms.ComboBox
		Me.CbWL23 = New System.Windows.Forms.ComboBox
		Me.CbSN23 = New System.Windows.Forms.ComboBox
		Me.TxtPo23 = New System.Windows.Forms.TextBox
		Me.CbSN22 = New System.Windows.Forms.ComboBox
		Me.CbWL24 = New System.Windows.Forms.ComboBox
		Me.TxtPo22 = New System.Windows.Forms.TextBox
		Me.TxtPo24 = New System.Windows.Forms.TextBox
		Me.CbSN24 = New System.Windows.Forms.ComboBox
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Splitter1 = New System.Windows.Forms.Splitter
		Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
		Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.CopyLicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SplitContainer1.Panel1.SuspendLayout()
		Me.SplitContainer1.Panel2.SuspendLayout()
		Me.SplitContainer1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		CType(Me.ViewSet, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'SplitContainer1
		Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.SplitContainer1.Location = New System.Drawing.Point(0, 24)
		Me.SplitContainer1.Name = "SplitContainer1"
		'SplitContainer1.Panel1
		Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
		Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
		'SplitContainer1.Panel2
		Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
		Me.SplitContainer1.Panel2.Controls.Add(Me.Splitter1)
		Me.SplitContainer1.Size = New System.Drawing.Size(1054, 516)
		Me.SplitContainer1.SplitterDistance = 314
		Me.SplitContainer1.TabIndex = 0
		'Panel2
		Me.Panel2.Controls.Add(Me.ViewSet)
		Me.Panel2.Controls.Add(Me.Label4)
		Me.Panel2.Location = New System.Drawing.Point(8, 294)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(303, 233)
		Me.Panel2.TabIndex = 1
		'ViewSet
		Me.ViewSet.AllowUserToAddRows = False
		Me.ViewSet.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.ViewSet.Location = New System.Drawing.Point(11, 29)
		Me.ViewSet.Name = "ViewSet"
		Me.ViewSet.RowTemplate.Height = 23
		Me.ViewSet.Size = New System.Drawing.Size(284, 192)
		Me.ViewSet.TabIndex = 5
		'Label4
		Me.Label4.AutoSize = True
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.Location = New System.Drawing.Point(8, 3)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(135, 20)
		Me.Label4.TabIndex = 1
		Me.Label4.Text = "Devices Status:"
		'Panel1
		Me.Panel1.Controls.Add(Me.GroupBox1)
		Me.Panel1.Controls.Add(Me.GroupBox2)
		Me.Panel1.Controls.Add(Me.Label1)
		Me.Panel1.Controls.Add(Me.PictureBox1)
		Me.Panel1.Location = New System.Drawing.Point(3, 3)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(303, 286)
		Me.Panel1.TabIndex = 0
		'GroupBox1
		Me.GroupBox1.Controls.Add(Me.Label2)
		Me.GroupBox1.Controls.Add(Me.ButFile)
		Me.GroupBox1.Controls.Add(Me.TextBox1)
		Me.GroupBox1.Controls.Add(Me.CkLog)
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(14, 196)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(278, 81)
		Me.GroupBox1.TabIndex = 10
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Log"
		'Label2
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(11, 46)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(31, 13)
		Me.Label2.TabIndex = 10
		Me.Label2.Text = "File:"
		'ButFile
		Me.ButFile.Location = New System.Drawing.Point(240, 40)
		Me.ButFile.Name = "ButFile"
		Me.ButFile.Size = New System.Drawing.Size(34, 26)
		Me.ButFile.TabIndex = 1
		Me.ButFile.Text = "..."
		Me.ButFile.UseVisualStyleBackColor = True
		'TextBox1
		Me.TextBox1.Location = New System.Drawing.Point(48, 42)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.ReadOnly = True
		Me.TextBox1.Size = New System.Drawing.Size(186, 20)
		Me.TextBox1.TabIndex = 0
		'CkLog
		Me.CkLog.AutoSize = True
		Me.CkLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CkLog.Location = New System.Drawing.Point(14, 18)
		Me.CkLog.Name = "CkLog"
		Me.CkLog.Size = New System.Drawing.Size(78, 17)
		Me.CkLog.TabIndex = 9
		Me.CkLog.Text = "Log Data"
		Me.CkLog.UseVisualStyleBackColor = True
		'GroupBox2
		Me.GroupBox2.Controls.Add(Me.Label3)
		Me.GroupBox2.Controls.Add(Me.ButOpen)
		Me.GroupBox2.Controls.Add(Me.PictureBox2)
		Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.GroupBox2.Location = New System.Drawing.Point(14, 103)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(278, 91)
		Me.GroupBox2.TabIndex = 10
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Continous Sampling"
		'Label3
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(164, 46)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(47, 13)
		Me.Label3.TabIndex = 10
		Me.Label3.Text = "Status:"
		'ButOpen
		Me.ButOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButOpen.ForeColor = System.Drawing.Color.Red
		Me.ButOpen.Location = New System.Drawing.Point(14, 28)
		Me.ButOpen.Name = "ButOpen"
		Me.ButOpen.Size = New System.Drawing.Size(108, 48)
		Me.ButOpen.TabIndex = 3
		Me.ButOpen.Text = "Stop"
		Me.ButOpen.UseVisualStyleBackColor = True
		'PictureBox2
		Me.PictureBox2.Image = My.Resources.Resources.icon1
		Me.PictureBox2.Location = New System.Drawing.Point(219, 36)
		Me.PictureBox2.Name = "PictureBox2"
		Me.PictureBox2.Size = New System.Drawing.Size(36, 33)
		Me.PictureBox2.TabIndex = 9
		Me.PictureBox2.TabStop = False
		'Label1
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.Location = New System.Drawing.Point(10, 79)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(130, 20)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Basic Controls:"
		'PictureBox1
		Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		Me.PictureBox1.Location = New System.Drawing.Point(14, 8)
		Me.PictureBox1.Name = "PictureBox1"
		Me.PictureBox1.Size = New System.Drawing.Size(279, 68)
		Me.PictureBox1.TabIndex = 0
		Me.PictureBox1.TabStop = False
		'TableLayoutPanel1
		Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TableLayoutPanel1.ColumnCount = 8
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
		Me.TableLayoutPanel1.Controls.Add(Me.Label25, 0, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.Label9, 2, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Label10, 3, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Label11, 5, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Label12, 6, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Label13, 7, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.Label18, 0, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.Label20, 0, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.Label22, 0, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.Label23, 0, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.Label24, 0, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.Label26, 4, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.Label27, 4, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.Label29, 4, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.Label28, 4, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.Label30, 4, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.Label31, 4, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.Label32, 4, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.Label33, 4, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.Label34, 4, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.Label35, 4, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.Label36, 4, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.Label37, 4, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo1, 1, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN1, 2, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL1, 3, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo2, 1, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN2, 2, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL2, 3, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo3, 1, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN3, 2, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL3, 3, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo4, 1, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN4, 2, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL4, 3, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo5, 1, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN5, 2, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL5, 3, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo6, 1, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN6, 2, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL6, 3, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo7, 1, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN7, 2, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL7, 3, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo8, 1, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN8, 2, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL8, 3, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo9, 1, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL9, 3, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN9, 2, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo10, 1, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN10, 2, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL10, 3, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo11, 1, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN11, 2, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL11, 3, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo12, 1, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN12, 2, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL12, 3, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL13, 7, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN13, 6, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo13, 5, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL14, 7, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN14, 6, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo14, 5, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL15, 7, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN15, 6, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo15, 5, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL16, 7, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN16, 6, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo16, 5, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL17, 7, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN17, 6, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo17, 5, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL18, 7, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN18, 6, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo18, 5, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL19, 7, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN19, 6, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo19, 5, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL20, 7, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN20, 6, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo20, 5, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL21, 7, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN21, 6, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo21, 5, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL22, 7, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL23, 7, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN23, 6, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo23, 5, 11)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN22, 6, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.CbWL24, 7, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo22, 5, 10)
		Me.TableLayoutPanel1.Controls.Add(Me.TxtPo24, 5, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.CbSN24, 6, 12)
		Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.Label8, 1, 0)
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 10)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 13
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(692, 502)
		Me.TableLayoutPanel1.TabIndex = 1
		'Label25
		Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label25.AutoSize = True
		Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label25.Location = New System.Drawing.Point(6, 475)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(21, 13)
		Me.Label25.TabIndex = 20
		Me.Label25.Text = "12"
		Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label9
		Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.Label9.AutoSize = True
		Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(129, 9)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(86, 13)
		Me.Label9.TabIndex = 4
		Me.Label9.Text = "Serial Number"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label10
		Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.Label10.AutoSize = True
		Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(231, 9)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(103, 13)
		Me.Label10.TabIndex = 5
		Me.Label10.Text = "WaveLength(nm)"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label11
		Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.Label11.AutoSize = True
		Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(391, 9)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(42, 13)
		Me.Label11.TabIndex = 6
		Me.Label11.Text = "Power"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label12
		Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.Label12.AutoSize = True
		Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.Location = New System.Drawing.Point(467, 9)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(86, 13)
		Me.Label12.TabIndex = 7
		Me.Label12.Text = "Serial Number"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label13
		Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.Label13.AutoSize = True
		Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.Location = New System.Drawing.Point(568, 9)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(103, 13)
		Me.Label13.TabIndex = 8
		Me.Label13.Text = "WaveLength(nm)"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label15
		Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label15.AutoSize = True
		Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.Location = New System.Drawing.Point(13, 75)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(14, 13)
		Me.Label15.TabIndex = 10
		Me.Label15.Text = "2"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label16
		Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label16.AutoSize = True
		Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.Location = New System.Drawing.Point(13, 115)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(14, 13)
		Me.Label16.TabIndex = 11
		Me.Label16.Text = "3"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label17
		Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label17.AutoSize = True
		Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.Location = New System.Drawing.Point(13, 155)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(14, 13)
		Me.Label17.TabIndex = 12
		Me.Label17.Text = "4"
		Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label18
		Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label18.AutoSize = True
		Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label18.Location = New System.Drawing.Point(13, 195)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(14, 13)
		Me.Label18.TabIndex = 13
		Me.Label18.Text = "5"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label19
		Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label19.AutoSize = True
		Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label19.Location = New System.Drawing.Point(13, 235)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(14, 13)
		Me.Label19.TabIndex = 14
		Me.Label19.Text = "6"
		Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label20
		Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label20.AutoSize = True
		Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.Location = New System.Drawing.Point(13, 275)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(14, 13)
		Me.Label20.TabIndex = 15
		Me.Label20.Text = "7"
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label22
		Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label22.AutoSize = True
		Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label22.Location = New System.Drawing.Point(13, 355)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(14, 13)
		Me.Label22.TabIndex = 17
		Me.Label22.Text = "9"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label23
		Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label23.AutoSize = True
		Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label23.Location = New System.Drawing.Point(6, 395)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(21, 13)
		Me.Label23.TabIndex = 18
		Me.Label23.Text = "10"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label24
		Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label24.AutoSize = True
		Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label24.Location = New System.Drawing.Point(6, 435)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(21, 13)
		Me.Label24.TabIndex = 19
		Me.Label24.Text = "11"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label26
		Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label26.AutoSize = True
		Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label26.Location = New System.Drawing.Point(344, 35)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(21, 13)
		Me.Label26.TabIndex = 21
		Me.Label26.Text = "13"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label27
		Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label27.AutoSize = True
		Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label27.Location = New System.Drawing.Point(344, 75)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(21, 13)
		Me.Label27.TabIndex = 22
		Me.Label27.Text = "14"
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label29
		Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label29.AutoSize = True
		Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label29.Location = New System.Drawing.Point(344, 155)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(21, 13)
		Me.Label29.TabIndex = 24
		Me.Label29.Text = "16"
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label28
		Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label28.AutoSize = True
		Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label28.Location = New System.Drawing.Point(344, 115)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(21, 13)
		Me.Label28.TabIndex = 23
		Me.Label28.Text = "15"
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label30
		Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label30.AutoSize = True
		Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.Location = New System.Drawing.Point(344, 195)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(21, 13)
		Me.Label30.TabIndex = 25
		Me.Label30.Text = "17"
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label31
		Me.Label31.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label31.AutoSize = True
		Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.Location = New System.Drawing.Point(344, 235)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(21, 13)
		Me.Label31.TabIndex = 26
		Me.Label31.Text = "18"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label32
		Me.Label32.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label32.AutoSize = True
		Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.Location = New System.Drawing.Point(344, 275)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(21, 13)
		Me.Label32.TabIndex = 27
		Me.Label32.Text = "19"
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label33
		Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label33.AutoSize = True
		Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.Location = New System.Drawing.Point(344, 315)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(21, 13)
		Me.Label33.TabIndex = 28
		Me.Label33.Text = "20"
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label34
		Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label34.AutoSize = True
		Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.Location = New System.Drawing.Point(344, 355)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(21, 13)
		Me.Label34.TabIndex = 29
		Me.Label34.Text = "21"
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label35
		Me.Label35.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label35.AutoSize = True
		Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.Location = New System.Drawing.Point(344, 395)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(21, 13)
		Me.Label35.TabIndex = 30
		Me.Label35.Text = "22"
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label36
		Me.Label36.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label36.AutoSize = True
		Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.Location = New System.Drawing.Point(344, 435)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(21, 13)
		Me.Label36.TabIndex = 31
		Me.Label36.Text = "23"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label37
		Me.Label37.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label37.AutoSize = True
		Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.Location = New System.Drawing.Point(344, 475)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(21, 13)
		Me.Label37.TabIndex = 32
		Me.Label37.Text = "24"
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'TxtPo1
		Me.TxtPo1.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo1.Location = New System.Drawing.Point(33, 32)
		Me.TxtPo1.Name = "TxtPo1"
		Me.TxtPo1.ReadOnly = True
		Me.TxtPo1.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo1.TabIndex = 33
		Me.TxtPo1.Tag = "1"
		'CbSN1
		Me.CbSN1.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN1.FormattingEnabled = True
		Me.CbSN1.Location = New System.Drawing.Point(121, 31)
		Me.CbSN1.Name = "CbSN1"
		Me.CbSN1.Size = New System.Drawing.Size(98, 21)
		Me.CbSN1.TabIndex = 34
		Me.CbSN1.Tag = "1"
		'CbWL1
		Me.CbWL1.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL1.FormattingEnabled = True
		Me.CbWL1.Location = New System.Drawing.Point(230, 31)
		Me.CbWL1.Name = "CbWL1"
		Me.CbWL1.Size = New System.Drawing.Size(99, 21)
		Me.CbWL1.TabIndex = 35
		Me.CbWL1.Tag = "1"
		'TxtPo2
		Me.TxtPo2.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo2.Location = New System.Drawing.Point(33, 72)
		Me.TxtPo2.Name = "TxtPo2"
		Me.TxtPo2.ReadOnly = True
		Me.TxtPo2.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo2.TabIndex = 36
		Me.TxtPo2.Tag = "2"
		'CbSN2
		Me.CbSN2.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN2.FormattingEnabled = True
		Me.CbSN2.Location = New System.Drawing.Point(121, 71)
		Me.CbSN2.Name = "CbSN2"
		Me.CbSN2.Size = New System.Drawing.Size(98, 21)
		Me.CbSN2.TabIndex = 37
		Me.CbSN2.Tag = "2"
		'CbWL2
		Me.CbWL2.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL2.FormattingEnabled = True
		Me.CbWL2.Location = New System.Drawing.Point(230, 71)
		Me.CbWL2.Name = "CbWL2"
		Me.CbWL2.Size = New System.Drawing.Size(99, 21)
		Me.CbWL2.TabIndex = 38
		Me.CbWL2.Tag = "2"
		'TxtPo3
		Me.TxtPo3.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo3.Location = New System.Drawing.Point(33, 112)
		Me.TxtPo3.Name = "TxtPo3"
		Me.TxtPo3.ReadOnly = True
		Me.TxtPo3.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo3.TabIndex = 39
		Me.TxtPo3.Tag = "3"
		'CbSN3
		Me.CbSN3.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN3.FormattingEnabled = True
		Me.CbSN3.Location = New System.Drawing.Point(121, 111)
		Me.CbSN3.Name = "CbSN3"
		Me.CbSN3.Size = New System.Drawing.Size(98, 21)
		Me.CbSN3.TabIndex = 40
		Me.CbSN3.Tag = "3"
		'CbWL3
		Me.CbWL3.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL3.FormattingEnabled = True
		Me.CbWL3.Location = New System.Drawing.Point(230, 111)
		Me.CbWL3.Name = "CbWL3"
		Me.CbWL3.Size = New System.Drawing.Size(99, 21)
		Me.CbWL3.TabIndex = 41
		Me.CbWL3.Tag = "3"
		'TxtPo4
		Me.TxtPo4.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo4.Location = New System.Drawing.Point(33, 152)
		Me.TxtPo4.Name = "TxtPo4"
		Me.TxtPo4.ReadOnly = True
		Me.TxtPo4.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo4.TabIndex = 42
		Me.TxtPo4.Tag = "4"
		'CbSN4
		Me.CbSN4.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN4.FormattingEnabled = True
		Me.CbSN4.Location = New System.Drawing.Point(121, 151)
		Me.CbSN4.Name = "CbSN4"
		Me.CbSN4.Size = New System.Drawing.Size(98, 21)
		Me.CbSN4.TabIndex = 43
		Me.CbSN4.Tag = "4"
		'CbWL4
		Me.CbWL4.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL4.FormattingEnabled = True
		Me.CbWL4.Location = New System.Drawing.Point(230, 151)
		Me.CbWL4.Name = "CbWL4"
		Me.CbWL4.Size = New System.Drawing.Size(99, 21)
		Me.CbWL4.TabIndex = 44
		Me.CbWL4.Tag = "4"
		'TxtPo5
		Me.TxtPo5.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo5.Location = New System.Drawing.Point(33, 192)
		Me.TxtPo5.Name = "TxtPo5"
		Me.TxtPo5.ReadOnly = True
		Me.TxtPo5.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo5.TabIndex = 45
		Me.TxtPo5.Tag = "5"
		'CbSN5
		Me.CbSN5.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN5.FormattingEnabled = True
		Me.CbSN5.Location = New System.Drawing.Point(121, 191)
		Me.CbSN5.Name = "CbSN5"
		Me.CbSN5.Size = New System.Drawing.Size(98, 21)
		Me.CbSN5.TabIndex = 46
		Me.CbSN5.Tag = "5"
		'CbWL5
		Me.CbWL5.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL5.FormattingEnabled = True
		Me.CbWL5.Location = New System.Drawing.Point(230, 191)
		Me.CbWL5.Name = "CbWL5"
		Me.CbWL5.Size = New System.Drawing.Size(99, 21)
		Me.CbWL5.TabIndex = 47
		Me.CbWL5.Tag = "5"
		'TxtPo6
		Me.TxtPo6.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo6.Location = New System.Drawing.Point(33, 232)
		Me.TxtPo6.Name = "TxtPo6"
		Me.TxtPo6.ReadOnly = True
		Me.TxtPo6.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo6.TabIndex = 48
		Me.TxtPo6.Tag = "6"
		'CbSN6
		Me.CbSN6.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN6.FormattingEnabled = True
		Me.CbSN6.Location = New System.Drawing.Point(121, 231)
		Me.CbSN6.Name = "CbSN6"
		Me.CbSN6.Size = New System.Drawing.Size(98, 21)
		Me.CbSN6.TabIndex = 49
		Me.CbSN6.Tag = "6"
		'CbWL6
		Me.CbWL6.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL6.FormattingEnabled = True
		Me.CbWL6.Location = New System.Drawing.Point(230, 231)
		Me.CbWL6.Name = "CbWL6"
		Me.CbWL6.Size = New System.Drawing.Size(99, 21)
		Me.CbWL6.TabIndex = 50
		Me.CbWL6.Tag = "6"
		'TxtPo7
		Me.TxtPo7.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo7.Location = New System.Drawing.Point(33, 272)
		Me.TxtPo7.Name = "TxtPo7"
		Me.TxtPo7.ReadOnly = True
		Me.TxtPo7.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo7.TabIndex = 51
		Me.TxtPo7.Tag = "7"
		'CbSN7
		Me.CbSN7.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN7.FormattingEnabled = True
		Me.CbSN7.Location = New System.Drawing.Point(121, 271)
		Me.CbSN7.Name = "CbSN7"
		Me.CbSN7.Size = New System.Drawing.Size(98, 21)
		Me.CbSN7.TabIndex = 52
		Me.CbSN7.Tag = "7"
		'CbWL7
		Me.CbWL7.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL7.FormattingEnabled = True
		Me.CbWL7.Location = New System.Drawing.Point(230, 271)
		Me.CbWL7.Name = "CbWL7"
		Me.CbWL7.Size = New System.Drawing.Size(99, 21)
		Me.CbWL7.TabIndex = 53
		Me.CbWL7.Tag = "7"
		'TxtPo8
		Me.TxtPo8.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo8.Location = New System.Drawing.Point(33, 312)
		Me.TxtPo8.Name = "TxtPo8"
		Me.TxtPo8.ReadOnly = True
		Me.TxtPo8.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo8.TabIndex = 54
		Me.TxtPo8.Tag = "8"
		'CbSN8
		Me.CbSN8.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN8.FormattingEnabled = True
		Me.CbSN8.Location = New System.Drawing.Point(121, 311)
		Me.CbSN8.Name = "CbSN8"
		Me.CbSN8.Size = New System.Drawing.Size(98, 21)
		Me.CbSN8.TabIndex = 55
		Me.CbSN8.Tag = "8"
		'CbWL8
		Me.CbWL8.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL8.FormattingEnabled = True
		Me.CbWL8.Location = New System.Drawing.Point(230, 311)
		Me.CbWL8.Name = "CbWL8"
		Me.CbWL8.Size = New System.Drawing.Size(99, 21)
		Me.CbWL8.TabIndex = 56
		Me.CbWL8.Tag = "8"
		'TxtPo9
		Me.TxtPo9.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo9.Location = New System.Drawing.Point(33, 352)
		Me.TxtPo9.Name = "TxtPo9"
		Me.TxtPo9.ReadOnly = True
		Me.TxtPo9.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo9.TabIndex = 57
		Me.TxtPo9.Tag = "9"
		'CbWL9
		Me.CbWL9.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL9.FormattingEnabled = True
		Me.CbWL9.Location = New System.Drawing.Point(230, 351)
		Me.CbWL9.Name = "CbWL9"
		Me.CbWL9.Size = New System.Drawing.Size(99, 21)
		Me.CbWL9.TabIndex = 59
		Me.CbWL9.Tag = "9"
		'CbSN9
		Me.CbSN9.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN9.FormattingEnabled = True
		Me.CbSN9.Location = New System.Drawing.Point(121, 351)
		Me.CbSN9.Name = "CbSN9"
		Me.CbSN9.Size = New System.Drawing.Size(98, 21)
		Me.CbSN9.TabIndex = 58
		Me.CbSN9.Tag = "9"
		'TxtPo10
		Me.TxtPo10.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo10.Location = New System.Drawing.Point(33, 392)
		Me.TxtPo10.Name = "TxtPo10"
		Me.TxtPo10.ReadOnly = True
		Me.TxtPo10.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo10.TabIndex = 60
		Me.TxtPo10.Tag = "10"
		'CbSN10
		Me.CbSN10.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN10.FormattingEnabled = True
		Me.CbSN10.Location = New System.Drawing.Point(121, 391)
		Me.CbSN10.Name = "CbSN10"
		Me.CbSN10.Size = New System.Drawing.Size(98, 21)
		Me.CbSN10.TabIndex = 62
		Me.CbSN10.Tag = "10"
		'CbWL10
		Me.CbWL10.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL10.FormattingEnabled = True
		Me.CbWL10.Location = New System.Drawing.Point(230, 391)
		Me.CbWL10.Name = "CbWL10"
		Me.CbWL10.Size = New System.Drawing.Size(99, 21)
		Me.CbWL10.TabIndex = 61
		Me.CbWL10.Tag = "10"
		'TxtPo11
		Me.TxtPo11.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo11.Location = New System.Drawing.Point(33, 432)
		Me.TxtPo11.Name = "TxtPo11"
		Me.TxtPo11.ReadOnly = True
		Me.TxtPo11.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo11.TabIndex = 63
		Me.TxtPo11.Tag = "11"
		'CbSN11
		Me.CbSN11.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN11.FormattingEnabled = True
		Me.CbSN11.Location = New System.Drawing.Point(121, 431)
		Me.CbSN11.Name = "CbSN11"
		Me.CbSN11.Size = New System.Drawing.Size(98, 21)
		Me.CbSN11.TabIndex = 64
		Me.CbSN11.Tag = "11"
		'CbWL11
		Me.CbWL11.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL11.FormattingEnabled = True
		Me.CbWL11.Location = New System.Drawing.Point(230, 431)
		Me.CbWL11.Name = "CbWL11"
		Me.CbWL11.Size = New System.Drawing.Size(99, 21)
		Me.CbWL11.TabIndex = 65
		Me.CbWL11.Tag = "11"
		'TxtPo12
		Me.TxtPo12.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo12.Location = New System.Drawing.Point(33, 472)
		Me.TxtPo12.Name = "TxtPo12"
		Me.TxtPo12.ReadOnly = True
		Me.TxtPo12.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo12.TabIndex = 66
		Me.TxtPo12.Tag = "12"
		'CbSN12
		Me.CbSN12.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN12.FormattingEnabled = True
		Me.CbSN12.Location = New System.Drawing.Point(121, 471)
		Me.CbSN12.Name = "CbSN12"
		Me.CbSN12.Size = New System.Drawing.Size(98, 21)
		Me.CbSN12.TabIndex = 67
		Me.CbSN12.Tag = "12"
		'CbWL12
		Me.CbWL12.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL12.FormattingEnabled = True
		Me.CbWL12.Location = New System.Drawing.Point(230, 471)
		Me.CbWL12.Name = "CbWL12"
		Me.CbWL12.Size = New System.Drawing.Size(99, 21)
		Me.CbWL12.TabIndex = 68
		Me.CbWL12.Tag = "12"
		'CbWL13
		Me.CbWL13.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL13.FormattingEnabled = True
		Me.CbWL13.Location = New System.Drawing.Point(568, 31)
		Me.CbWL13.Name = "CbWL13"
		Me.CbWL13.Size = New System.Drawing.Size(99, 21)
		Me.CbWL13.TabIndex = 71
		Me.CbWL13.Tag = "13"
		'CbSN13
		Me.CbSN13.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN13.FormattingEnabled = True
		Me.CbSN13.Location = New System.Drawing.Point(459, 31)
		Me.CbSN13.Name = "CbSN13"
		Me.CbSN13.Size = New System.Drawing.Size(98, 21)
		Me.CbSN13.TabIndex = 70
		Me.CbSN13.Tag = "13"
		'TxtPo13
		Me.TxtPo13.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo13.Location = New System.Drawing.Point(371, 32)
		Me.TxtPo13.Name = "TxtPo13"
		Me.TxtPo13.ReadOnly = True
		Me.TxtPo13.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo13.TabIndex = 69
		Me.TxtPo13.Tag = "13"
		'CbWL14
		Me.CbWL14.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL14.FormattingEnabled = True
		Me.CbWL14.Location = New System.Drawing.Point(568, 71)
		Me.CbWL14.Name = "CbWL14"
		Me.CbWL14.Size = New System.Drawing.Size(99, 21)
		Me.CbWL14.TabIndex = 74
		Me.CbWL14.Tag = "14"
		'CbSN14
		Me.CbSN14.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN14.FormattingEnabled = True
		Me.CbSN14.Location = New System.Drawing.Point(459, 71)
		Me.CbSN14.Name = "CbSN14"
		Me.CbSN14.Size = New System.Drawing.Size(98, 21)
		Me.CbSN14.TabIndex = 73
		Me.CbSN14.Tag = "14"
		'TxtPo14
		Me.TxtPo14.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo14.Location = New System.Drawing.Point(371, 72)
		Me.TxtPo14.Name = "TxtPo14"
		Me.TxtPo14.ReadOnly = True
		Me.TxtPo14.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo14.TabIndex = 72
		Me.TxtPo14.Tag = "14"
		'CbWL15
		Me.CbWL15.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL15.FormattingEnabled = True
		Me.CbWL15.Location = New System.Drawing.Point(568, 111)
		Me.CbWL15.Name = "CbWL15"
		Me.CbWL15.Size = New System.Drawing.Size(99, 21)
		Me.CbWL15.TabIndex = 77
		Me.CbWL15.Tag = "15"
		'CbSN15
		Me.CbSN15.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN15.FormattingEnabled = True
		Me.CbSN15.Location = New System.Drawing.Point(459, 111)
		Me.CbSN15.Name = "CbSN15"
		Me.CbSN15.Size = New System.Drawing.Size(98, 21)
		Me.CbSN15.TabIndex = 76
		Me.CbSN15.Tag = "15"
		'TxtPo15
		Me.TxtPo15.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo15.Location = New System.Drawing.Point(371, 112)
		Me.TxtPo15.Name = "TxtPo15"
		Me.TxtPo15.ReadOnly = True
		Me.TxtPo15.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo15.TabIndex = 75
		Me.TxtPo15.Tag = "15"
		'CbWL16
		Me.CbWL16.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL16.FormattingEnabled = True
		Me.CbWL16.Location = New System.Drawing.Point(568, 151)
		Me.CbWL16.Name = "CbWL16"
		Me.CbWL16.Size = New System.Drawing.Size(99, 21)
		Me.CbWL16.TabIndex = 80
		Me.CbWL16.Tag = "16"
		'CbSN16
		Me.CbSN16.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN16.FormattingEnabled = True
		Me.CbSN16.Location = New System.Drawing.Point(459, 151)
		Me.CbSN16.Name = "CbSN16"
		Me.CbSN16.Size = New System.Drawing.Size(98, 21)
		Me.CbSN16.TabIndex = 79
		Me.CbSN16.Tag = "16"
		'TxtPo16
		Me.TxtPo16.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo16.Location = New System.Drawing.Point(371, 152)
		Me.TxtPo16.Name = "TxtPo16"
		Me.TxtPo16.ReadOnly = True
		Me.TxtPo16.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo16.TabIndex = 78
		Me.TxtPo16.Tag = "16"
		'CbWL17
		Me.CbWL17.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL17.FormattingEnabled = True
		Me.CbWL17.Location = New System.Drawing.Point(568, 191)
		Me.CbWL17.Name = "CbWL17"
		Me.CbWL17.Size = New System.Drawing.Size(99, 21)
		Me.CbWL17.TabIndex = 83
		Me.CbWL17.Tag = "17"
		'CbSN17
		Me.CbSN17.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN17.FormattingEnabled = True
		Me.CbSN17.Location = New System.Drawing.Point(459, 191)
		Me.CbSN17.Name = "CbSN17"
		Me.CbSN17.Size = New System.Drawing.Size(98, 21)
		Me.CbSN17.TabIndex = 82
		Me.CbSN17.Tag = "17"
		'TxtPo17
		Me.TxtPo17.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo17.Location = New System.Drawing.Point(371, 192)
		Me.TxtPo17.Name = "TxtPo17"
		Me.TxtPo17.ReadOnly = True
		Me.TxtPo17.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo17.TabIndex = 81
		Me.TxtPo17.Tag = "17"
		'CbWL18
		Me.CbWL18.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL18.FormattingEnabled = True
		Me.CbWL18.Location = New System.Drawing.Point(568, 231)
		Me.CbWL18.Name = "CbWL18"
		Me.CbWL18.Size = New System.Drawing.Size(99, 21)
		Me.CbWL18.TabIndex = 86
		Me.CbWL18.Tag = "18"
		'CbSN18
		Me.CbSN18.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN18.FormattingEnabled = True
		Me.CbSN18.Location = New System.Drawing.Point(459, 231)
		Me.CbSN18.Name = "CbSN18"
		Me.CbSN18.Size = New System.Drawing.Size(98, 21)
		Me.CbSN18.TabIndex = 85
		Me.CbSN18.Tag = "18"
		'TxtPo18
		Me.TxtPo18.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo18.Location = New System.Drawing.Point(371, 232)
		Me.TxtPo18.Name = "TxtPo18"
		Me.TxtPo18.ReadOnly = True
		Me.TxtPo18.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo18.TabIndex = 84
		Me.TxtPo18.Tag = "18"
		'CbWL19
		Me.CbWL19.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL19.FormattingEnabled = True
		Me.CbWL19.Location = New System.Drawing.Point(568, 271)
		Me.CbWL19.Name = "CbWL19"
		Me.CbWL19.Size = New System.Drawing.Size(99, 21)
		Me.CbWL19.TabIndex = 89
		Me.CbWL19.Tag = "19"
		'CbSN19
		Me.CbSN19.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN19.FormattingEnabled = True
		Me.CbSN19.Location = New System.Drawing.Point(459, 271)
		Me.CbSN19.Name = "CbSN19"
		Me.CbSN19.Size = New System.Drawing.Size(98, 21)
		Me.CbSN19.TabIndex = 88
		Me.CbSN19.Tag = "19"
		'TxtPo19
		Me.TxtPo19.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo19.Location = New System.Drawing.Point(371, 272)
		Me.TxtPo19.Name = "TxtPo19"
		Me.TxtPo19.ReadOnly = True
		Me.TxtPo19.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo19.TabIndex = 87
		Me.TxtPo19.Tag = "19"
		'CbWL20
		Me.CbWL20.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL20.FormattingEnabled = True
		Me.CbWL20.Location = New System.Drawing.Point(568, 311)
		Me.CbWL20.Name = "CbWL20"
		Me.CbWL20.Size = New System.Drawing.Size(99, 21)
		Me.CbWL20.TabIndex = 92
		Me.CbWL20.Tag = "20"
		'CbSN20
		Me.CbSN20.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN20.FormattingEnabled = True
		Me.CbSN20.Location = New System.Drawing.Point(459, 311)
		Me.CbSN20.Name = "CbSN20"
		Me.CbSN20.Size = New System.Drawing.Size(98, 21)
		Me.CbSN20.TabIndex = 91
		Me.CbSN20.Tag = "20"
		'TxtPo20
		Me.TxtPo20.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo20.Location = New System.Drawing.Point(371, 312)
		Me.TxtPo20.Name = "TxtPo20"
		Me.TxtPo20.ReadOnly = True
		Me.TxtPo20.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo20.TabIndex = 90
		Me.TxtPo20.Tag = "20"
		'CbWL21
		Me.CbWL21.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL21.FormattingEnabled = True
		Me.CbWL21.Location = New System.Drawing.Point(568, 351)
		Me.CbWL21.Name = "CbWL21"
		Me.CbWL21.Size = New System.Drawing.Size(99, 21)
		Me.CbWL21.TabIndex = 95
		Me.CbWL21.Tag = "21"
		'CbSN21
		Me.CbSN21.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN21.FormattingEnabled = True
		Me.CbSN21.Location = New System.Drawing.Point(459, 351)
		Me.CbSN21.Name = "CbSN21"
		Me.CbSN21.Size = New System.Drawing.Size(98, 21)
		Me.CbSN21.TabIndex = 94
		Me.CbSN21.Tag = "21"
		'TxtPo21
		Me.TxtPo21.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo21.Location = New System.Drawing.Point(371, 352)
		Me.TxtPo21.Name = "TxtPo21"
		Me.TxtPo21.ReadOnly = True
		Me.TxtPo21.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo21.TabIndex = 93
		Me.TxtPo21.Tag = "21"
		'CbWL22
		Me.CbWL22.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL22.FormattingEnabled = True
		Me.CbWL22.Location = New System.Drawing.Point(568, 391)
		Me.CbWL22.Name = "CbWL22"
		Me.CbWL22.Size = New System.Drawing.Size(99, 21)
		Me.CbWL22.TabIndex = 98
		Me.CbWL22.Tag = "22"
		'CbWL23
		Me.CbWL23.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL23.FormattingEnabled = True
		Me.CbWL23.Location = New System.Drawing.Point(568, 431)
		Me.CbWL23.Name = "CbWL23"
		Me.CbWL23.Size = New System.Drawing.Size(99, 21)
		Me.CbWL23.TabIndex = 101
		Me.CbWL23.Tag = "23"
		'CbSN23
		Me.CbSN23.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN23.FormattingEnabled = True
		Me.CbSN23.Location = New System.Drawing.Point(459, 431)
		Me.CbSN23.Name = "CbSN23"
		Me.CbSN23.Size = New System.Drawing.Size(98, 21)
		Me.CbSN23.TabIndex = 97
		Me.CbSN23.Tag = "23"
		'TxtPo23
		Me.TxtPo23.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo23.Location = New System.Drawing.Point(371, 432)
		Me.TxtPo23.Name = "TxtPo23"
		Me.TxtPo23.ReadOnly = True
		Me.TxtPo23.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo23.TabIndex = 99
		Me.TxtPo23.Tag = "23"
		'CbSN22
		Me.CbSN22.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN22.FormattingEnabled = True
		Me.CbSN22.Location = New System.Drawing.Point(459, 391)
		Me.CbSN22.Name = "CbSN22"
		Me.CbSN22.Size = New System.Drawing.Size(98, 21)
		Me.CbSN22.TabIndex = 100
		Me.CbSN22.Tag = "22"
		'CbWL24
		Me.CbWL24.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbWL24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbWL24.FormattingEnabled = True
		Me.CbWL24.Location = New System.Drawing.Point(568, 471)
		Me.CbWL24.Name = "CbWL24"
		Me.CbWL24.Size = New System.Drawing.Size(99, 21)
		Me.CbWL24.TabIndex = 104
		Me.CbWL24.Tag = "24"
		'TxtPo22
		Me.TxtPo22.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo22.Location = New System.Drawing.Point(371, 392)
		Me.TxtPo22.Name = "TxtPo22"
		Me.TxtPo22.ReadOnly = True
		Me.TxtPo22.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo22.TabIndex = 102
		Me.TxtPo22.Tag = "22"
		'TxtPo24
		Me.TxtPo24.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.TxtPo24.Location = New System.Drawing.Point(371, 472)
		Me.TxtPo24.Name = "TxtPo24"
		Me.TxtPo24.ReadOnly = True
		Me.TxtPo24.Size = New System.Drawing.Size(80, 20)
		Me.TxtPo24.TabIndex = 96
		Me.TxtPo24.Tag = "24"
		'CbSN24
		Me.CbSN24.Anchor = System.Windows.Forms.AnchorStyles.Left
		Me.CbSN24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CbSN24.FormattingEnabled = True
		Me.CbSN24.Location = New System.Drawing.Point(459, 471)
		Me.CbSN24.Name = "CbSN24"
		Me.CbSN24.Size = New System.Drawing.Size(98, 21)
		Me.CbSN24.TabIndex = 103
		Me.CbSN24.Tag = "24"
		'Label21
		Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label21.AutoSize = True
		Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label21.Location = New System.Drawing.Point(13, 315)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(14, 13)
		Me.Label21.TabIndex = 16
		Me.Label21.Text = "8"
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label14
		Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.Label14.AutoSize = True
		Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.Location = New System.Drawing.Point(13, 35)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(14, 13)
		Me.Label14.TabIndex = 9
		Me.Label14.Text = "1"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label8
		Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
		Me.Label8.AutoSize = True
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(53, 9)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(42, 13)
		Me.Label8.TabIndex = 3
		Me.Label8.Text = "Power"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Splitter1
		Me.Splitter1.BackColor = System.Drawing.SystemColors.ButtonShadow
		Me.Splitter1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Splitter1.Location = New System.Drawing.Point(0, 0)
		Me.Splitter1.Name = "Splitter1"
		Me.Splitter1.Size = New System.Drawing.Size(3, 516)
		Me.Splitter1.TabIndex = 0
		Me.Splitter1.TabStop = False
		'OpenFileDialog1
		Me.OpenFileDialog1.FileName = "OpenFileDialog1"
		'MenuStrip1
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(1054, 24)
		Me.MenuStrip1.TabIndex = 1
		Me.MenuStrip1.Text = "MenuStrip1"
		'FileToolStripMenuItem
		Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyLicenseToolStripMenuItem, Me.ExitToolStripMenuItem})
		Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
		Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
		Me.FileToolStripMenuItem.Text = "File"
		'CopyLicenseToolStripMenuItem
		Me.CopyLicenseToolStripMenuItem.Name = "CopyLicenseToolStripMenuItem"
		Me.CopyLicenseToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
		Me.CopyLicenseToolStripMenuItem.Text = "Import Licenses"
		'ExitToolStripMenuItem
		Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
		Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
		Me.ExitToolStripMenuItem.Text = "Exit"
		'AboutToolStripMenuItem
		Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
		Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
		Me.AboutToolStripMenuItem.Text = "About"
		'FrmMain
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(1054, 540)
		Me.Controls.Add(Me.SplitContainer1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FrmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "TelteZa"
		Me.SplitContainer1.Panel1.ResumeLayout(False)
		Me.SplitContainer1.Panel2.ResumeLayout(False)
		CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.SplitContainer1.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		CType(Me.ViewSet, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel1.ResumeLayout(False)
		Me.Panel1.PerformLayout()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
