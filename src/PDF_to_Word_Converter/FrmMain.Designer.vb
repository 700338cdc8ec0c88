Namespace PDF_to_Word_Converter
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
                MyBase.Dispose(disposing)
            Catch
                Throw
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
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
            Me.Panel1 = New System.Windows.Forms.Panel()
            Me.Panel2 = New System.Windows.Forms.Panel()
            Me.Panel3 = New System.Windows.Forms.Panel()
            Me.lblWebsite = New System.Windows.Forms.Label()
            Me.btnBrowse = New System.Windows.Forms.Button()
            Me.txtOutFolder = New System.Windows.Forms.TextBox()
            Me.rbCustom = New System.Windows.Forms.RadioButton()
            Me.rbSourceFolder = New System.Windows.Forms.RadioButton()
            Me.cbFormats = New System.Windows.Forms.ComboBox()
            Me.label3 = New System.Windows.Forms.Label()
            Me.label2 = New System.Windows.Forms.Label()
            Me.lblCaption = New System.Windows.Forms.Label()
            Me.btnMinimize = New System.Windows.Forms.Button()
            Me.btnClose = New System.Windows.Forms.Button()
            Me.btnHelp = New System.Windows.Forms.Button()
            Me.dgvContent = New System.Windows.Forms.DataGridView()
            Me.btnFileAdd = New System.Windows.Forms.Button()
            Me.Button2 = New System.Windows.Forms.Button()
            Me.Button1 = New System.Windows.Forms.Button()
            Me.Button3 = New System.Windows.Forms.Button()
            Me.Button4 = New System.Windows.Forms.Button()
            Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
            Me.Panel4 = New System.Windows.Forms.Panel()
            Me.RadioButton2 = New System.Windows.Forms.RadioButton()
            Me.radioParallel = New System.Windows.Forms.RadioButton()
            Me.Label1 = New System.Windows.Forms.Label()
            Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
            Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
            Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
            Me.ProgressBarAll = New System.Windows.Forms.ProgressBar()
            Me.Check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
            Me.FileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.Progress = New ProgressColumn()
            Me.DocumentSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.FileAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
            Me.Cancel = New System.Windows.Forms.DataGridViewButtonColumn()
            Me.IsModified = New System.Windows.Forms.DataGridViewCheckBoxColumn()
            Me.ProgressColumn1 = New ProgressColumn()
            Me.ProgressColumn2 = New ProgressColumn()
            Me.ProgressColumn3 = New ProgressColumn()
            Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
            Me.Label6 = New System.Windows.Forms.Label()
            Me.chkAMA = New System.Windows.Forms.CheckBox()
            Me.chkASR = New System.Windows.Forms.CheckBox()
            Me.chkAMC = New System.Windows.Forms.CheckBox()
            Me.chkACC = New System.Windows.Forms.CheckBox()
            Me.chkAP = New System.Windows.Forms.CheckBox()
            Me.Label5 = New System.Windows.Forms.Label()
            Me.Label4 = New System.Windows.Forms.Label()
            Me.txtOP = New System.Windows.Forms.TextBox()
            Me.txtUP = New System.Windows.Forms.TextBox()
            Me.lblStatus = New System.Windows.Forms.Label()
            Me.chkOFAC = New System.Windows.Forms.CheckBox()
            Me.chkPP = New System.Windows.Forms.CheckBox()
            Me.Button5 = New System.Windows.Forms.Button()
            Me.statusColor = New System.Windows.Forms.Panel()
            Me.btnActivationStatus = New System.Windows.Forms.LinkLabel()
            Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
            Me.ShowWordToPDFConverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.proDisabled = New System.Windows.Forms.Panel()
            Me.Button6 = New System.Windows.Forms.Button()
            Me.TextBox2 = New System.Windows.Forms.TextBox()
            Me.CheckBox1 = New System.Windows.Forms.CheckBox()
            Me.TextBox1 = New System.Windows.Forms.TextBox()
            Me.Label7 = New System.Windows.Forms.Label()
            Me.Label9 = New System.Windows.Forms.Label()
            Me.CheckBox2 = New System.Windows.Forms.CheckBox()
            Me.Label8 = New System.Windows.Forms.Label()
            Me.CheckBox3 = New System.Windows.Forms.CheckBox()
            Me.CheckBox6 = New System.Windows.Forms.CheckBox()
            Me.CheckBox4 = New System.Windows.Forms.CheckBox()
            Me.CheckBox5 = New System.Windows.Forms.CheckBox()
            Me.proEnabled = New System.Windows.Forms.Panel()
            Me.Label11 = New System.Windows.Forms.Label()
            Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.GroupBox1 = New System.Windows.Forms.GroupBox()
            Me.GroupBox2 = New System.Windows.Forms.GroupBox()
            CType(Me.dgvContent, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.Panel4.SuspendLayout()
            Me.statusColor.SuspendLayout()
            Me.ContextMenuStrip1.SuspendLayout()
            Me.proDisabled.SuspendLayout()
            Me.proEnabled.SuspendLayout()
            Me.GroupBox1.SuspendLayout()
            Me.GroupBox2.SuspendLayout()
            Me.SuspendLayout()
            '
            'Panel1
            '
            Me.Panel1.Location = New System.Drawing.Point(0, 0)
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New System.Drawing.Size(645, 44)
            Me.Panel1.TabIndex = 0
            '
            'Panel2
            '
            Me.Panel2.Location = New System.Drawing.Point(0, 490)
            Me.Panel2.Name = "Panel2"
            Me.Panel2.Size = New System.Drawing.Size(314, 3)
            Me.Panel2.TabIndex = 1
            '
            'Panel3
            '
            Me.Panel3.Location = New System.Drawing.Point(638, 316)
            Me.Panel3.Name = "Panel3"
            Me.Panel3.Size = New System.Drawing.Size(6, 172)
            Me.Panel3.TabIndex = 2
            '
            'lblWebsite
            '
            Me.lblWebsite.AutoSize = True
            Me.lblWebsite.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(224, Byte), Integer))
            Me.lblWebsite.Location = New System.Drawing.Point(245, 461)
            Me.lblWebsite.Name = "lblWebsite"
            Me.lblWebsite.Size = New System.Drawing.Size(69, 13)
            Me.lblWebsite.TabIndex = 15
            Me.lblWebsite.Text = "More details.."
            '
            'btnBrowse
            '
            Me.btnBrowse.BackColor = System.Drawing.Color.LightGray
            Me.btnBrowse.FlatAppearance.BorderSize = 0
            Me.btnBrowse.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SkyBlue
            Me.btnBrowse.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SkyBlue
            Me.btnBrowse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.btnBrowse.Location = New System.Drawing.Point(100, 40)
            Me.btnBrowse.Name = "btnBrowse"
            Me.btnBrowse.Size = New System.Drawing.Size(22, 22)
            Me.btnBrowse.TabIndex = 11
            Me.btnBrowse.Text = "..."
            Me.btnBrowse.UseVisualStyleBackColor = False
            '
            'txtOutFolder
            '
            Me.txtOutFolder.Location = New System.Drawing.Point(6, 40)
            Me.txtOutFolder.Name = "txtOutFolder"
            Me.txtOutFolder.ReadOnly = True
            Me.txtOutFolder.Size = New System.Drawing.Size(90, 20)
            Me.txtOutFolder.TabIndex = 16
            '
            'rbCustom
            '
            Me.rbCustom.AutoSize = True
            Me.rbCustom.Location = New System.Drawing.Point(6, 19)
            Me.rbCustom.Name = "rbCustom"
            Me.rbCustom.Size = New System.Drawing.Size(60, 17)
            Me.rbCustom.TabIndex = 15
            Me.rbCustom.TabStop = True
            Me.rbCustom.Text = "Custom"
            Me.rbCustom.UseVisualStyleBackColor = True
            '
            'rbSourceFolder
            '
            Me.rbSourceFolder.AutoSize = True
            Me.rbSourceFolder.Checked = True
            Me.rbSourceFolder.Location = New System.Drawing.Point(76, 19)
            Me.rbSourceFolder.Name = "rbSourceFolder"
            Me.rbSourceFolder.Size = New System.Drawing.Size(99, 17)
            Me.rbSourceFolder.TabIndex = 14
            Me.rbSourceFolder.TabStop = True
            Me.rbSourceFolder.Text = "Source Folder"
            Me.rbSourceFolder.UseVisualStyleBackColor = True
            '
            'cbFormats
            '
            Me.cbFormats.FormattingEnabled = True
            Me.cbFormats.Items.AddRange(New Object() {"DOCX", "DOC", "RTF"})
            Me.cbFormats.Location = New System.Drawing.Point(25, 21)
            Me.cbFormats.Name = "cbFormats"
            Me.cbFormats.Size = New System.Drawing.Size(91, 21)
            Me.cbFormats.TabIndex = 17
            '
            'label3
            '
            Me.label3.AutoSize = True
            Me.label3.ForeColor = System.Drawing.Color.White
            Me.label3.Location = New System.Drawing.Point(3, 5)
            Me.label3.Name = "label3"
            Me.label3.Size = New System.Drawing.Size(36, 13)
            Me.label3.TabIndex = 19
            Me.label3.Text = "Status"
            '
            'label2
            '
            Me.label2.AutoSize = True
            Me.label2.BackColor = System.Drawing.Color.Transparent
            Me.label2.ForeColor = System.Drawing.Color.White
            Me.label2.Location = New System.Drawing.Point(47, 6)
            Me.label2.Name = "label2"
            Me.label2.Size = New System.Drawing.Size(82, 13)
            Me.label2.TabIndex = 18
            Me.label2.Text = "Activation status"
            '
            'lblCaption
            '
            Me.lblCaption.AutoSize = True
            Me.lblCaption.BackColor = System.Drawing.Color.Transparent
            Me.lblCaption.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.lblCaption.ForeColor = System.Drawing.Color.White
            Me.lblCaption.Location = New System.Drawing.Point(4, 11)
            Me.lblCaption.Name = "lblCaption"
            Me.lblCaption.Size = New System.Drawing.Size(247, 29)
            Me.lblCaption.TabIndex = 19
            Me.lblCaption.Text = "PDF to Word Converter"
            '
            'btnMinimize
            '
            Me.btnMinimize.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(204, Byte), Integer))
            Me.btnMinimize.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnMinimize.FlatAppearance.BorderSize = 0
            Me.btnMinimize.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SkyBlue
            Me.btnMinimize.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SkyBlue
            Me.btnMinimize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.btnMinimize.Font = New System.Drawing.Font("Segoe UI", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnMinimize.ForeColor = System.Drawing.Color.White
            Me.btnMinimize.Location = New System.Drawing.Point(574, 2)
            Me.btnMinimize.Name = "btnMinimize"
            Me.btnMinimize.Size = New System.Drawing.Size(30, 37)
            Me.btnMinimize.TabIndex = 21
            Me.btnMinimize.Text = "-"
            Me.btnMinimize.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Me.btnMinimize.UseVisualStyleBackColor = False
            '
            'btnClose
            '
            Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(204, Byte), Integer))
            Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnClose.FlatAppearance.BorderSize = 0
            Me.btnClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SkyBlue
            Me.btnClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SkyBlue
            Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.btnClose.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnClose.ForeColor = System.Drawing.Color.White
            Me.btnClose.Location = New System.Drawing.Point(604, 2)
            Me.btnClose.Name = "btnClose"
            Me.btnClose.Size = New System.Drawing.Size(33, 37)
            Me.btnClose.TabIndex = 22
            Me.btnClose.Text = "x"
            Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Me.btnClose.UseVisualStyleBackColor = False
            '
            'btnHelp
            '
            Me.btnHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(204, Byte), Integer))
            Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
            Me.btnHelp.FlatAppearance.BorderSize = 0
            Me.btnHelp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.SkyBlue
            Me.btnHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.SkyBlue
            Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.btnHelp.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.btnHelp.ForeColor = System.Drawing.Color.White
            Me.btnHelp.Location = New System.Drawing.Point(541, 2)
            Me.btnHelp.Name = "btnHelp"
            Me.btnHelp.Size = New System.Drawing.Size(31, 37)
            Me.btnHelp.TabIndex = 23
            Me.btnHelp.Text = "?"
            Me.btnHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Me.btnHelp.UseVisualStyleBackColor = False
            '
            'dgvContent
            '
            Me.dgvContent.AllowDrop = True
            Me.dgvContent.AllowUserToAddRows = False
            Me.dgvContent.AllowUserToDeleteRows = False
            Me.dgvContent.AllowUserToResizeColumns = False
            Me.dgvContent.AllowUserToResizeRows = False
            Me.dgvContent.BackgroundColor = System.Drawing.Color.White
            Me.dgvContent.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.dgvContent.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
            Me.dgvContent.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check, Me.FileName, Me.Progress, Me.DocumentSize, Me.Status, Me.FileAddress, Me.Cancel, Me.IsModified, Me.ProgressColumn1, Me.ProgressColumn2, Me.ProgressColumn3})
            Me.dgvContent.Location = New System.Drawing.Point(8, 68)
            Me.dgvContent.MultiSelect = False
            Me.dgvContent.Name = "dgvContent"
            Me.dgvContent.RowHeadersVisible = False
            Me.dgvContent.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
            Me.dgvContent.Size = New System.Drawing.Size(627, 254)
            Me.dgvContent.TabIndex = 24
            '
            'btnFileAdd
            '
            Me.btnFileAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(114, Byte), Integer))
            Me.btnFileAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.btnFileAdd.ForeColor = System.Drawing.Color.White
            Me.btnFileAdd.Location = New System.Drawing.Point(8, 350)
            Me.btnFileAdd.Name = "btnFileAdd"
            Me.btnFileAdd.Size = New System.Drawing.Size(99, 23)
            Me.btnFileAdd.TabIndex = 25
            Me.btnFileAdd.Text = "Add File(s)..."
            Me.btnFileAdd.UseVisualStyleBackColor = False
            '
            'Button2
            '
            Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(185, Byte), Integer))
            Me.Button2.ForeColor = System.Drawing.Color.White
            Me.Button2.Location = New System.Drawing.Point(8, 433)
            Me.Button2.Name = "Button2"
            Me.Button2.Size = New System.Drawing.Size(99, 23)
            Me.Button2.TabIndex = 27
            Me.Button2.Text = "Remove All"
            Me.Button2.UseVisualStyleBackColor = False
            '
            'Button1
            '
            Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(185, Byte), Integer))
            Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.Button1.ForeColor = System.Drawing.Color.White
            Me.Button1.Location = New System.Drawing.Point(114, 433)
            Me.Button1.Name = "Button1"
            Me.Button1.Size = New System.Drawing.Size(99, 23)
            Me.Button1.TabIndex = 26
            Me.Button1.Text = "Remove"
            Me.Button1.UseVisualStyleBackColor = False
            '
            'Button3
            '
            Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(197, Byte), Integer))
            Me.Button3.ForeColor = System.Drawing.Color.White
            Me.Button3.Location = New System.Drawing.Point(545, 414)
            Me.Button3.Name = "Button3"
            Me.Button3.Size = New System.Drawing.Size(86, 28)
            Me.Button3.TabIndex = 28
            Me.Button3.Text = "Start(0)"
            Me.Button3.UseVisualStyleBackColor = False
            '
            'Button4
            '
            Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(197, Byte), Integer))
            Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
            Me.Button4.ForeColor = System.Drawing.Color.White
            Me.Button4.Location = New System.Drawing.Point(463, 414)
            Me.Button4.Name = "Button4"
            Me.Button4.Size = New System.Drawing.Size(76, 28)
            Me.Button4.TabIndex = 29
            Me.Button4.Text = "PP"
            Me.Button4.UseVisualStyleBackColor = False
            '
            'OpenFileDialog1
            '
            Me.OpenFileDialog1.Multiselect = True
            '
            'Panel4
            '
            Me.Panel4.BackColor = System.Drawing.Color.White
            Me.Panel4.Controls.Add(Me.RadioButton2)
            Me.Panel4.Controls.Add(Me.radioParallel)
            Me.Panel4.Controls.Add(Me.Label1)
            Me.Panel4.Location = New System.Drawing.Point(370, 338)
            Me.Panel4.Name = "Panel4"
            Me.Panel4.Size = New System.Drawing.Size(108, 70)
            Me.Panel4.TabIndex = 30
            '
            'RadioButton2
            '
            Me.RadioButton2.AutoSize = True
            Me.RadioButton2.Checked = True
            Me.RadioButton2.Location = New System.Drawing.Point(8, 38)
            Me.RadioButton2.Name = "RadioButton2"
            Me.RadioButton2.Size = New System.Drawing.Size(50, 17)
            Me.RadioButton2.TabIndex = 1
            Me.RadioButton2.TabStop = True
            Me.RadioButton2.Text = "Serial"
            Me.RadioButton2.UseVisualStyleBackColor = True
            '
            'radioParallel
            '
            Me.radioParallel.AutoSize = True
            Me.radioParallel.Location = New System.Drawing.Point(61, 38)
            Me.radioParallel.Name = "radioParallel"
            Me.radioParallel.Size = New System.Drawing.Size(58, 17)
            Me.radioParallel.TabIndex = 1
            Me.radioParallel.Text = "Parallel"
            Me.radioParallel.UseVisualStyleBackColor = True
            '
            'Label1
            '
            Me.Label1.AutoSize = True
            Me.Label1.BackColor = System.Drawing.Color.Transparent
            Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
            Me.Label1.Location = New System.Drawing.Point(18, 17)
            Me.Label1.Name = "Label1"
            Me.Label1.Size = New System.Drawing.Size(71, 13)
            Me.Label1.TabIndex = 0
            Me.Label1.Text = "Convert Style"
            '
            'FolderBrowserDialog1
            '
            Me.FolderBrowserDialog1.Description = "Select a folder to save converted texts"
            '
            'FolderBrowserDialog2
            '
            Me.FolderBrowserDialog2.Description = "Select the folder that contains your PDF documents"
            '
            'BackgroundWorker1
            '
            '
            'ProgressBarAll
            '
            Me.ProgressBarAll.BackColor = System.Drawing.Color.White
            Me.ProgressBarAll.ForeColor = System.Drawing.Color.Orange
            Me.ProgressBarAll.Location = New System.Drawing.Point(6, 17)
            Me.ProgressBarAll.Name = "ProgressBarAll"
            Me.ProgressBarAll.Size = New System.Drawing.Size(619, 23)
            Me.ProgressBarAll.Style = System.Windows.Forms.ProgressBarStyle.Continuous
            Me.ProgressBarAll.TabIndex = 34
            '
            'Check
            '
            Me.Check.HeaderText = ""
            Me.Check.Name = "Check"
            Me.Check.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
            Me.Check.Width = 40
            '
            'FileName
            '
            Me.FileName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
            Me.FileName.HeaderText = "File Name"
            Me.FileName.Name = "FileName"
            Me.FileName.ReadOnly = True
            Me.FileName.Width = 81
            '
            'Progress
            '
            Me.Progress.HeaderText = "Progress"
            Me.Progress.Name = "Progress"
            Me.Progress.Width = 150
            '
            'DocumentSize
            '
            Me.DocumentSize.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
            Me.DocumentSize.HeaderText = "Document Size"
            Me.DocumentSize.Name = "DocumentSize"
            Me.DocumentSize.ReadOnly = True
            Me.DocumentSize.Width = 97
            '
            'Status
            '
            Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
            Me.Status.HeaderText = "Status"
            Me.Status.Name = "Status"
            Me.Status.ReadOnly = True
            Me.Status.Width = 59
            '
            'FileAddress
            '
            Me.FileAddress.HeaderText = "FileAddress"
            Me.FileAddress.Name = "FileAddress"
            Me.FileAddress.Visible = False
            '
            'Cancel
            '
            Me.Cancel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
            Me.Cancel.HeaderText = "Cancel"
            Me.Cancel.Name = "Cancel"
            Me.Cancel.ReadOnly = True
            Me.Cancel.Text = "x"
            Me.Cancel.Width = 52
            '
            'IsModified
            '
            Me.IsModified.HeaderText = "IsModified"
            Me.IsModified.Name = "IsModified"
            Me.IsModified.Visible = False
            '
            'ProgressColumn1
            '
            Me.ProgressColumn1.HeaderText = "SearchablePDF"
            Me.ProgressColumn1.Name = "ProgressColumn1"
            '
            'ProgressColumn2
            '
            Me.ProgressColumn2.HeaderText = "ToWord"
            Me.ProgressColumn2.Name = "ProgressColumn2"
            '
            'ProgressColumn3
            '
            Me.ProgressColumn3.HeaderText = "ToPowerpoint"
            Me.ProgressColumn3.Name = "ProgressColumn3"
            '
            'NotifyIcon1
            '
            Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
            Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
            Me.NotifyIcon1.Text = "PDF to Word Converter"
            '
            'Label6
            '
            Me.Label6.AutoSize = True
            Me.Label6.ForeColor = System.Drawing.Color.White
            Me.Label6.Location = New System.Drawing.Point(474, 233)
            Me.Label6.Name = "Label6"
            Me.Label6.Size = New System.Drawing.Size(51, 13)
            Me.Label6.TabIndex = 94
            Me.Label6.Text = "Activable"
            Me.Label6.Visible = False
            '
            'chkAMA
            '
            Me.chkAMA.AutoSize = True
            Me.chkAMA.Checked = True
            Me.chkAMA.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkAMA.Location = New System.Drawing.Point(10, 99)
            Me.chkAMA.Name = "chkAMA"
            Me.chkAMA.Size = New System.Drawing.Size(49, 17)
            Me.chkAMA.TabIndex = 93
            Me.chkAMA.Text = "AMA"
            Me.chkAMA.UseVisualStyleBackColor = True
            Me.chkAMA.Visible = False
            '
            'chkASR
            '
            Me.chkASR.AutoSize = True
            Me.chkASR.Checked = True
            Me.chkASR.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkASR.Location = New System.Drawing.Point(196, 75)
            Me.chkASR.Name = "chkASR"
            Me.chkASR.Size = New System.Drawing.Size(49, 17)
            Me.chkASR.TabIndex = 92
            Me.chkASR.Text = "ASR"
            Me.chkASR.UseVisualStyleBackColor = True
            Me.chkASR.Visible = False
            '
            'chkAMC
            '
            Me.chkAMC.AutoSize = True
            Me.chkAMC.Checked = True
            Me.chkAMC.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkAMC.Location = New System.Drawing.Point(381, 54)
            Me.chkAMC.Name = "chkAMC"
            Me.chkAMC.Size = New System.Drawing.Size(50, 17)
            Me.chkAMC.TabIndex = 91
            Me.chkAMC.Text = "AMC"
            Me.chkAMC.UseVisualStyleBackColor = True
            Me.chkAMC.Visible = False
            '
            'chkACC
            '
            Me.chkACC.AutoSize = True
            Me.chkACC.Checked = True
            Me.chkACC.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkACC.Location = New System.Drawing.Point(196, 98)
            Me.chkACC.Name = "chkACC"
            Me.chkACC.Size = New System.Drawing.Size(50, 17)
            Me.chkACC.TabIndex = 90
            Me.chkACC.Text = "ACC"
            Me.chkACC.UseVisualStyleBackColor = True
            Me.chkACC.Visible = False
            '
            'chkAP
            '
            Me.chkAP.AutoSize = True
            Me.chkAP.Checked = True
            Me.chkAP.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkAP.Location = New System.Drawing.Point(381, 30)
            Me.chkAP.Name = "chkAP"
            Me.chkAP.Size = New System.Drawing.Size(42, 17)
            Me.chkAP.TabIndex = 89
            Me.chkAP.Text = "AP"
            Me.chkAP.UseVisualStyleBackColor = True
            Me.chkAP.Visible = False
            '
            'Label5
            '
            Me.Label5.AutoSize = True
            Me.Label5.ForeColor = System.Drawing.Color.SeaGreen
            Me.Label5.Location = New System.Drawing.Point(207, 211)
            Me.Label5.Name = "Label5"
            Me.Label5.Size = New System.Drawing.Size(61, 13)
            Me.Label5.TabIndex = 88
            Me.Label5.Text = "User Profile"
            Me.Label5.Visible = False
            '
            'Label4
            '
            Me.Label4.AutoSize = True
            Me.Label4.ForeColor = System.Drawing.Color.SeaGreen
            Me.Label4.Location = New System.Drawing.Point(4, 211)
            Me.Label4.Name = "Label4"
            Me.Label4.Size = New System.Drawing.Size(66, 13)
            Me.Label4.TabIndex = 87
            Me.Label4.Text = "Output Path"
            Me.Label4.Visible = False
            '
            'txtOP
            '
            Me.txtOP.Location = New System.Drawing.Point(4, 227)
            Me.txtOP.Name = "txtOP"
            Me.txtOP.ReadOnly = True
            Me.txtOP.Size = New System.Drawing.Size(198, 20)
            Me.txtOP.TabIndex = 86
            Me.txtOP.Visible = False
            '
            'txtUP
            '
            Me.txtUP.Location = New System.Drawing.Point(208, 227)
            Me.txtUP.Name = "txtUP"
            Me.txtUP.ReadOnly = True
            Me.txtUP.Size = New System.Drawing.Size(198, 20)
            Me.txtUP.TabIndex = 85
            Me.txtUP.Visible = False
            '
            'lblStatus
            '
            Me.lblStatus.AutoSize = True
            Me.lblStatus.BackColor = System.Drawing.Color.Transparent
            Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
            Me.lblStatus.Location = New System.Drawing.Point(2, 4)
            Me.lblStatus.Name = "lblStatus"
            Me.lblStatus.Size = New System.Drawing.Size(73, 13)
            Me.lblStatus.TabIndex = 0
            Me.lblStatus.Text = "lblStatus"
            '
            'chkOFAC
            '
            Me.chkOFAC.AutoSize = True
            Me.chkOFAC.Checked = True
            Me.chkOFAC.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkOFAC.Location = New System.Drawing.Point(10, 75)
            Me.chkOFAC.Name = "chkOFAC"
            Me.chkOFAC.Size = New System.Drawing.Size(55, 17)
            Me.chkOFAC.TabIndex = 83
            Me.chkOFAC.Text = "OFAC"
            Me.chkOFAC.UseVisualStyleBackColor = True
            Me.chkOFAC.Visible = False
            '
            'chkPP
            '
            Me.chkPP.AutoSize = True
            Me.chkPP.Checked = True
            Me.chkPP.CheckState = System.Windows.Forms.CheckState.Checked
            Me.chkPP.Location = New System.Drawing.Point(196, 98)
            Me.chkPP.Name = "chkPP"
            Me.chkPP.Size = New System.Drawing.Size(41, 17)
            Me.chkPP.TabIndex = 82
            Me.chkPP.Text = "PP"
            Me.chkPP.UseVisualStyleBackColor = True
            Me.chkPP.Visible = False
            '
            'Button5
            '
            Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(120, Byte), Integer))
            Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
            Me.Button5.ForeColor = System.Drawing.Color.White
            Me.Button5.Location = New System.Drawing.Point(10, 265)
            Me.Button5.Name = "Button5"
            Me.Button5.Size = New System.Drawing.Size(133, 32)
            Me.Button5.TabIndex = 4
            Me.Button5.Text = "Activate!"
            Me.Button5.UseVisualStyleBackColor = False
            Me.Button5.Visible = False
            '
            'statusColor
            '
            Me.statusColor.BackColor = System.Drawing.Color.Red
            Me.statusColor.Controls.Add(Me.btnActivationStatus)
            Me.statusColor.Controls.Add(Me.label2)
            Me.statusColor.Controls.Add(Me.lblStatus)
            Me.statusColor.Location = New System.Drawing.Point(478, 44)
            Me.statusColor.Name = "statusColor"
            Me.statusColor.Size = New System.Drawing.Size(152, 23)
            Me.statusColor.TabIndex = 8
            '
            'btnActivationStatus
            '
            Me.btnActivationStatus.AutoSize = True
            Me.btnActivationStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
            Me.btnActivationStatus.LinkColor = System.Drawing.Color.Black
            Me.btnActivationStatus.Location = New System.Drawing.Point(129, 8)
            Me.btnActivationStatus.Name = "btnActivationStatus"
            Me.btnActivationStatus.Size = New System.Drawing.Size(18, 13)
            Me.btnActivationStatus.TabIndex = 74
            Me.btnActivationStatus.TabStop = True
            Me.btnActivationStatus.Text = "..."
            '
            'ContextMenuStrip1
            '
            Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowWordToPDFConverterToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.ExitToolStripMenuItem})
            Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
            Me.ContextMenuStrip1.Size = New System.Drawing.Size(191, 70)
            '
            'ShowWordToPDFConverterToolStripMenuItem
            '
            Me.ShowWordToPDFConverterToolStripMenuItem.Name = "ShowWordToPDFConverterToolStripMenuItem"
            Me.ShowWordToPDFConverterToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
            Me.ShowWordToPDFConverterToolStripMenuItem.Text = "Show PDF to Word Converter"
            '
            'CheckForUpdatesToolStripMenuItem
            '
            Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
            Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
            Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
            '
            'ExitToolStripMenuItem
            '
            Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
            Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
            Me.ExitToolStripMenuItem.Text = "Exit"
            '
            'proDisabled
            '
            Me.proDisabled.BackColor = System.Drawing.Color.Gray
            Me.proDisabled.Controls.Add(Me.Button6)
            Me.proDisabled.Controls.Add(Me.TextBox2)
            Me.proDisabled.Controls.Add(Me.CheckBox1)
            Me.proDisabled.Controls.Add(Me.TextBox1)
            Me.proDisabled.Controls.Add(Me.Label7)
            Me.proDisabled.Controls.Add(Me.Label9)
            Me.proDisabled.Controls.Add(Me.CheckBox2)
            Me.proDisabled.Controls.Add(Me.Label8)
            Me.proDisabled.Controls.Add(Me.CheckBox3)
            Me.proDisabled.Controls.Add(Me.CheckBox6)
            Me.proDisabled.Controls.Add(Me.CheckBox4)
            Me.proDisabled.Controls.Add(Me.CheckBox5)
            Me.proDisabled.Location = New System.Drawing.Point(58, 97)
            Me.proDisabled.Name = "proDisabled"
            Me.proDisabled.Size = New System.Drawing.Size(487, 149)
            Me.proDisabled.TabIndex = 28
            Me.proDisabled.Visible = False
            '
            'Button6
            '
            Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(120, Byte), Integer))
            Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
            Me.Button6.ForeColor = System.Drawing.Color.White
            Me.Button6.Location = New System.Drawing.Point(188, 110)
            Me.Button6.Name = "Button6"
            Me.Button6.Size = New System.Drawing.Size(133, 32)
            Me.Button6.TabIndex = 14
            Me.Button6.Text = "Activate!"
            Me.Button6.UseVisualStyleBackColor = False
            '
            'TextBox2
            '
            Me.TextBox2.Location = New System.Drawing.Point(9, 86)
            Me.TextBox2.Name = "TextBox2"
            Me.TextBox2.ReadOnly = True
            Me.TextBox2.Size = New System.Drawing.Size(198, 20)
            Me.TextBox2.TabIndex = 12
            '
            'CheckBox1
            '
            Me.CheckBox1.AutoSize = True
            Me.CheckBox1.Checked = True
            Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
            Me.CheckBox1.Location = New System.Drawing.Point(15, 4)
            Me.CheckBox1.Name = "CheckBox1"
            Me.CheckBox1.Size = New System.Drawing.Size(49, 17)
            Me.CheckBox1.TabIndex = 11
            Me.CheckBox1.Text = "AMA"
            Me.CheckBox1.UseVisualStyleBackColor = True
            '
            'TextBox1
            '
            Me.TextBox1.Location = New System.Drawing.Point(9, 27)
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New System.Drawing.Size(198, 20)
            Me.TextBox1.TabIndex = 10
            '
            'Label7
            '
            Me.Label7.AutoSize = True
            Me.Label7.ForeColor = System.Drawing.Color.SeaGreen
            Me.Label7.Location = New System.Drawing.Point(6, 11)
            Me.Label7.Name = "Label7"
            Me.Label7.Size = New System.Drawing.Size(66, 13)
            Me.Label7.TabIndex = 8
            Me.Label7.Text = "Output Path"
            '
            'Label9
            '
            Me.Label9.AutoSize = True
            Me.Label9.ForeColor = System.Drawing.Color.SeaGreen
            Me.Label9.Location = New System.Drawing.Point(6, 70)
            Me.Label9.Name = "Label9"
            Me.Label9.Size = New System.Drawing.Size(61, 13)
            Me.Label9.TabIndex = 9
            Me.Label9.Text = "User Profile"
            '
            'CheckBox2
            '
            Me.CheckBox2.AutoSize = True
            Me.CheckBox2.Checked = True
            Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
            Me.CheckBox2.Location = New System.Drawing.Point(15, 28)
            Me.CheckBox2.Name = "CheckBox2"
            Me.CheckBox2.Size = New System.Drawing.Size(55, 17)
            Me.CheckBox2.TabIndex = 0
            Me.CheckBox2.Text = "OFAC"
            Me.CheckBox2.UseVisualStyleBackColor = True
            '
            'Label8
            '
            Me.Label8.AutoSize = True
            Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
            Me.Label8.Location = New System.Drawing.Point(314, 11)
            Me.Label8.Name = "Label8"
            Me.Label8.Size = New System.Drawing.Size(51, 13)
            Me.Label8.TabIndex = 1
            Me.Label8.Text = "Activable"
            '
            'CheckBox3
            '
            Me.CheckBox3.AutoSize = True
            Me.CheckBox3.Checked = True
            Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
            Me.CheckBox3.Location = New System.Drawing.Point(316, 55)
            Me.CheckBox3.Name = "CheckBox3"
            Me.CheckBox3.Size = New System.Drawing.Size(50, 17)
            Me.CheckBox3.TabIndex = 7
            Me.CheckBox3.Text = "AMC"
            Me.CheckBox3.UseVisualStyleBackColor = True
            '
            'CheckBox6
            '
            Me.CheckBox6.AutoSize = True
            Me.CheckBox6.Checked = True
            Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
            Me.CheckBox6.Location = New System.Drawing.Point(315, 32)
            Me.CheckBox6.Name = "CheckBox6"
            Me.CheckBox6.Size = New System.Drawing.Size(42, 17)
            Me.CheckBox6.TabIndex = 2
            Me.CheckBox6.Text = "AP"
            Me.CheckBox6.UseVisualStyleBackColor = True
            '
            'CheckBox4
            '
            Me.CheckBox4.AutoSize = True
            Me.CheckBox4.Checked = True
            Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
            Me.CheckBox4.Location = New System.Drawing.Point(316, 101)
            Me.CheckBox4.Name = "CheckBox4"
            Me.CheckBox4.Size = New System.Drawing.Size(50, 17)
            Me.CheckBox4.TabIndex = 6
            Me.CheckBox4.Text = "ACC"
            Me.CheckBox4.UseVisualStyleBackColor = True
            '
            'CheckBox5
            '
            Me.CheckBox5.AutoSize = True
            Me.CheckBox5.Checked = True
            Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
            Me.CheckBox5.Location = New System.Drawing.Point(316, 78)
            Me.CheckBox5.Name = "CheckBox5"
            Me.CheckBox5.Size = New System.Drawing.Size(49, 17)
            Me.CheckBox5.TabIndex = 5
            Me.CheckBox5.Text = "ASR"
            Me.CheckBox5.UseVisualStyleBackColor = True
            '
            'proEnabled
            '
            Me.proEnabled.BackColor = System.Drawing.Color.Gray
            Me.proEnabled.Controls.Add(Me.Label11)
            Me.proEnabled.Location = New System.Drawing.Point(8, 314)
            Me.proEnabled.Name = "proEnabled"
            Me.proEnabled.Size = New System.Drawing.Size(631, 100)
            Me.proEnabled.TabIndex = 28
            '
            'Label11
            '
            Me.Label11.BackColor = System.Drawing.Color.Transparent
            Me.Label11.Font = New System.Drawing.Font("Times New Roman", 45.0!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.Label11.ForeColor = System.Drawing.Color.Gray
            Me.Label11.Location = New System.Drawing.Point(10, 8)
            Me.Label11.Name = "Label11"
            Me.Label11.Size = New System.Drawing.Size(611, 91)
            Me.Label11.TabIndex = 0
            Me.Label11.Text = "EXPIRED!"
            Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            '
            'SettingsToolStripMenuItem
            '
            Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
            Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(32, 19)
            '
            'GroupBox1
            '
            Me.GroupBox1.Controls.Add(Me.ProgressBarAll)
            Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(120, Byte), Integer))
            Me.GroupBox1.Location = New System.Drawing.Point(8, 17)
            Me.GroupBox1.Name = "GroupBox1"
            Me.GroupBox1.Size = New System.Drawing.Size(631, 35)
            Me.GroupBox1.TabIndex = 35
            Me.GroupBox1.TabStop = False
            '
            'GroupBox2
            '
            Me.GroupBox2.Controls.Add(Me.Panel4)
            Me.GroupBox2.Controls.Add(Me.Button1)
            Me.GroupBox2.Controls.Add(Me.Button3)
            Me.GroupBox2.Controls.Add(Me.Button4)
            Me.GroupBox2.Controls.Add(Me.Button2)
            Me.GroupBox2.Controls.Add(Me.btnFileAdd)
            Me.GroupBox2.Controls.Add(Me.proDisabled)
            Me.GroupBox2.Controls.Add(Me.proEnabled)
            Me.GroupBox2.Controls.Add(Me.dgvContent)
            Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(120, Byte), Integer))
            Me.GroupBox2.Location = New System.Drawing.Point(4, 63)
            Me.GroupBox2.Name = "GroupBox2"
            Me.GroupBox2.Size = New System.Drawing.Size(638, 461)
            Me.GroupBox2.TabIndex = 35
            Me.GroupBox2.TabStop = False
            '
            'FrmMain
            '
            Me.ClientSize = New System.Drawing.Size(650, 527)
            Me.Controls.Add(Me.statusColor)
            Me.Controls.Add(Me.lblCaption)
            Me.Controls.Add(Me.GroupBox2)
            Me.Controls.Add(Me.btnHelp)
            Me.Controls.Add(Me.Label6)
            Me.Controls.Add(Me.chkAMA)
            Me.Controls.Add(Me.chkASR)
            Me.Controls.Add(Me.chkAMC)
            Me.Controls.Add(Me.chkACC)
            Me.Controls.Add(Me.chkAP)
            Me.Controls.Add(Me.Label5)
            Me.Controls.Add(Me.Label4)
            Me.Controls.Add(Me.txtOP)
            Me.Controls.Add(Me.txtUP)
            Me.Controls.Add(Me.chkOFAC)
            Me.Controls.Add(Me.chkPP)
            Me.Controls.Add(Me.btnClose)
            Me.Controls.Add(Me.btnMinimize)
            Me.Controls.Add(Me.GroupBox1)
            Me.Controls.Add(Me.lblWebsite)
            Me.Controls.Add(Me.Panel3)
            Me.Controls.Add(Me.Panel1)
            Me.Controls.Add(Me.Panel2)
            Me.GroupBox2.Controls.Add(Me.rbSourceFolder)
            Me.GroupBox2.Controls.Add(Me.rbCustom)
            Me.GroupBox2.Controls.Add(Me.btnBrowse)
            Me.GroupBox2.Controls.Add(Me.txtOutFolder)
            Me.DoubleBuffered = True
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            Me.Name = "FrmMain"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            CType(Me.dgvContent, System.ComponentModel.ISupportInitialize).EndInit()
            Me.Panel4.ResumeLayout(False)
            Me.Panel4.PerformLayout()
            Me.statusColor.ResumeLayout(False)
            Me.statusColor.PerformLayout()
            Me.ContextMenuStrip1.ResumeLayout(False)
            Me.proDisabled.ResumeLayout(False)
            Me.proDisabled.PerformLayout()
            Me.proEnabled.ResumeLayout(False)
            Me.GroupBox1.ResumeLayout(False)
            Me.GroupBox2.ResumeLayout(False)
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents Panel1 As System.Windows.Forms.Panel
        Friend WithEvents Panel2 As System.Windows.Forms.Panel
        Friend WithEvents Panel3 As System.Windows.Forms.Panel
        Private WithEvents lblWebsite As System.Windows.Forms.Label
        Private WithEvents btnBrowse As System.Windows.Forms.Button
        Private WithEvents txtOutFolder As System.Windows.Forms.TextBox
        Private WithEvents rbCustom As System.Windows.Forms.RadioButton
        Private WithEvents rbSourceFolder As System.Windows.Forms.RadioButton
        Private WithEvents cbFormats As System.Windows.Forms.ComboBox
        Private WithEvents label3 As System.Windows.Forms.Label
        Private WithEvents label2 As System.Windows.Forms.Label
        Private WithEvents lblCaption As System.Windows.Forms.Label
        Friend WithEvents btnMinimize As System.Windows.Forms.Button
        Friend WithEvents btnClose As System.Windows.Forms.Button
        Friend WithEvents btnHelp As System.Windows.Forms.Button
        Friend WithEvents dgvContent As System.Windows.Forms.DataGridView
        Friend WithEvents btnFileAdd As System.Windows.Forms.Button
        Friend WithEvents Button2 As System.Windows.Forms.Button
        Friend WithEvents Button1 As System.Windows.Forms.Button
        Friend WithEvents Button3 As System.Windows.Forms.Button
        Friend WithEvents Button4 As System.Windows.Forms.Button
        Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
        Friend WithEvents Panel4 As System.Windows.Forms.Panel
        Private WithEvents RadioButton2 As System.Windows.Forms.RadioButton
        Private WithEvents radioParallel As System.Windows.Forms.RadioButton
        Private WithEvents Label1 As System.Windows.Forms.Label
        Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
        Friend WithEvents FolderBrowserDialog2 As System.Windows.Forms.FolderBrowserDialog
        Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
        Friend WithEvents ProgressBarAll As System.Windows.Forms.ProgressBar
        Friend WithEvents Check As System.Windows.Forms.DataGridViewCheckBoxColumn
        Friend WithEvents FileName As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Progress As ProgressColumn
        Friend WithEvents DocumentSize As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents FileAddress As System.Windows.Forms.DataGridViewTextBoxColumn
        Friend WithEvents Cancel As System.Windows.Forms.DataGridViewButtonColumn
        Friend WithEvents IsModified As System.Windows.Forms.DataGridViewCheckBoxColumn
        Friend WithEvents ProgressColumn1 As ProgressColumn
        Friend WithEvents ProgressColumn2 As ProgressColumn
        Friend WithEvents ProgressColumn3 As ProgressColumn
        Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
        Friend WithEvents Label6 As System.Windows.Forms.Label
        Friend WithEvents chkAMA As System.Windows.Forms.CheckBox
        Friend WithEvents chkASR As System.Windows.Forms.CheckBox
        Friend WithEvents chkAMC As System.Windows.Forms.CheckBox
        Friend WithEvents chkACC As System.Windows.Forms.CheckBox
        Friend WithEvents chkAP As System.Windows.Forms.CheckBox
        Friend WithEvents Label5 As System.Windows.Forms.Label
        Friend WithEvents Label4 As System.Windows.Forms.Label
        Friend WithEvents txtOP As System.Windows.Forms.TextBox
        Friend WithEvents txtUP As System.Windows.Forms.TextBox
        Friend WithEvents lblStatus As System.Windows.Forms.Label
        Friend WithEvents chkOFAC As System.Windows.Forms.CheckBox
        Friend WithEvents chkPP As System.Windows.Forms.CheckBox
        Private WithEvents Button5 As System.Windows.Forms.Button
        Friend WithEvents statusColor As System.Windows.Forms.Panel
        Private WithEvents btnActivationStatus As System.Windows.Forms.LinkLabel
        Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
        Friend WithEvents ShowWordToPDFConverterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents proDisabled As System.Windows.Forms.Panel
        Private WithEvents Button6 As System.Windows.Forms.Button
        Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
        Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
        Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
        Friend WithEvents Label7 As System.Windows.Forms.Label
        Friend WithEvents Label9 As System.Windows.Forms.Label
        Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
        Friend WithEvents Label8 As System.Windows.Forms.Label
        Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
        Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
        Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
        Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
        Friend WithEvents proEnabled As System.Windows.Forms.Panel
        Private WithEvents Label11 As System.Windows.Forms.Label
        Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
        Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
        Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox

    End Class
End Namespace
