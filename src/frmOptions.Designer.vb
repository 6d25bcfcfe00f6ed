<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ilTabs = New System.Windows.Forms.ImageList(Me.components)
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnUse = New System.Windows.Forms.Button()
        Me.ilUserStates = New System.Windows.Forms.ImageList(Me.components)
        Me.tabSession = New System.Windows.Forms.TabPage()
        Me.dgvSession = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tabScoring = New System.Windows.Forms.TabPage()
        Me.dgvScoring = New System.Windows.Forms.DataGridView()
        Me.clmCorrect = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmAsked = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPercent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colVerse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tabSettings = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkFirstWord = New System.Windows.Forms.CheckBox()
        Me.lblFirstWordSeconds = New System.Windows.Forms.Label()
        Me.chkEntireVerse = New System.Windows.Forms.CheckBox()
        Me.lblEntireVerseSeconds = New System.Windows.Forms.Label()
        Me.udFirstWord = New System.Windows.Forms.NumericUpDown()
        Me.udEntireVerse = New System.Windows.Forms.NumericUpDown()
        Me.pbTimers = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkGoodJob = New System.Windows.Forms.CheckBox()
        Me.chkError = New System.Windows.Forms.CheckBox()
        Me.chkWarning = New System.Windows.Forms.CheckBox()
        Me.pbAudio = New System.Windows.Forms.PictureBox()
        Me.chkBook = New System.Windows.Forms.CheckBox()
        Me.chkReference = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.udBottomGreen = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.udBottomYellow = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblBottomYellow = New System.Windows.Forms.Label()
        Me.lblGreen = New System.Windows.Forms.Label()
        Me.lblYellow = New System.Windows.Forms.Label()
        Me.lblRed = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tabVerses = New System.Windows.Forms.TabPage()
        Me.tvContent = New System.Windows.Forms.TreeView()
        Me.tabs = New System.Windows.Forms.TabControl()
        Me.tabSession.SuspendLayout()
        CType(Me.dgvSession, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabScoring.SuspendLayout()
        CType(Me.dgvScoring, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSettings.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.udFirstWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udEntireVerse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbTimers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pbAudio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.udBottomGreen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.udBottomYellow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabVerses.SuspendLayout()
        Me.tabs.SuspendLayout()
        Me.SuspendLayout()
        '
        'ilTabs
        '
        Me.ilTabs.ImageStream = CType(resources.GetObject("ilTabs.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilTabs.TransparentColor = System.Drawing.Color.Transparent
        Me.ilTabs.Images.SetKeyName(0, "verses.png")
        Me.ilTabs.Images.SetKeyName(1, "settings.png")
        Me.ilTabs.Images.SetKeyName(2, "scoring.png")
        Me.ilTabs.Images.SetKeyName(3, "session.png")
        Me.ilTabs.Images.SetKeyName(4, "users.png")
        Me.ilTabs.Images.SetKeyName(5, "import.png")
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.Resources.close
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(390, 362)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 40)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "&Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReset.Image = My.Resources.Resources.reset
        Me.btnReset.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnReset.Location = New System.Drawing.Point(12, 362)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(87, 40)
        Me.btnReset.TabIndex = 5
        Me.btnReset.Text = "&Reset"
        Me.btnReset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnUse
        '
        Me.btnUse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUse.Image = My.Resources.Resources.table
        Me.btnUse.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUse.Location = New System.Drawing.Point(199, 362)
        Me.btnUse.Name = "btnUse"
        Me.btnUse.Size = New System.Drawing.Size(91, 40)
        Me.btnUse.TabIndex = 6
        Me.btnUse.Text = "&Quiz on " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selected"
        Me.btnUse.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUse.UseVisualStyleBackColor = True
        '
        'ilUserStates
        '
        Me.ilUserStates.ImageStream = CType(resources.GetObject("ilUserStates.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilUserStates.TransparentColor = System.Drawing.Color.Transparent
        Me.ilUserStates.Images.SetKeyName(0, "userInactive.png")
        Me.ilUserStates.Images.SetKeyName(1, "userActive.png")
        '
        'tabSession
        '
        Me.tabSession.Controls.Add(Me.dgvSession)
        Me.tabSession.ImageIndex = 2
        Me.tabSession.Location = New System.Drawing.Point(4, 39)
        Me.tabSession.Name = "tabSession"
        Me.tabSession.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSession.Size = New System.Drawing.Size(457, 299)
        Me.tabSession.TabIndex = 3
        Me.tabSession.Text = "Session"
        Me.tabSession.UseVisualStyleBackColor = True
        '
        'dgvSession
        '
        Me.dgvSession.AllowUserToAddRows = False
        Me.dgvSession.AllowUserToDeleteRows = False
        Me.dgvSession.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSession.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvSession.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSession.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.dgvSession.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSession.Location = New System.Drawing.Point(3, 3)
        Me.dgvSession.Name = "dgvSession"
        Me.dgvSession.ReadOnly = True
        Me.dgvSession.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvSession.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvSession.Size = New System.Drawing.Size(451, 293)
        Me.dgvSession.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn4.HeaderText = "Correct"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn3.HeaderText = "Asked"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 70
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn2.HeaderText = "%"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Verse"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'tabScoring
        '
        Me.tabScoring.Controls.Add(Me.dgvScoring)
        Me.tabScoring.ImageIndex = 3
        Me.tabScoring.Location = New System.Drawing.Point(4, 39)
        Me.tabScoring.Name = "tabScoring"
        Me.tabScoring.Padding = New System.Windows.Forms.Padding(3)
        Me.tabScoring.Size = New System.Drawing.Size(457, 299)
        Me.tabScoring.TabIndex = 3
        Me.tabScoring.Text = "Over all"
        Me.tabScoring.UseVisualStyleBackColor = True
        '
        'dgvScoring
        '
        Me.dgvScoring.AllowUserToAddRows = False
        Me.dgvScoring.AllowUserToDeleteRows = False
        Me.dgvScoring.AllowUserToOrderColumns = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvScoring.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgvScoring.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvScoring.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colVerse, Me.colPercent, Me.clmAsked, Me.clmCorrect})
        Me.dgvScoring.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvScoring.Location = New System.Drawing.Point(3, 3)
        Me.dgvScoring.Name = "dgvScoring"
        Me.dgvScoring.ReadOnly = True
        Me.dgvScoring.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvScoring.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvScoring.Size = New System.Drawing.Size(451, 293)
        Me.dgvScoring.TabIndex = 0
        '
        'clmCorrect
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmCorrect.DefaultCellStyle = DataGridViewCellStyle6
        Me.clmCorrect.HeaderText = "Correct"
        Me.clmCorrect.Name = "clmCorrect"
        Me.clmCorrect.ReadOnly = True
        Me.clmCorrect.Width = 70
        '
        'clmAsked
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmAsked.DefaultCellStyle = DataGridViewCellStyle7
        Me.clmAsked.HeaderText = "Asked"
        Me.clmAsked.Name = "clmAsked"
        Me.clmAsked.ReadOnly = True
        Me.clmAsked.Width = 70
        '
        'colPercent
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colPercent.DefaultCellStyle = DataGridViewCellStyle8
        Me.colPercent.HeaderText = "%"
        Me.colPercent.Name = "colPercent"
        Me.colPercent.ReadOnly = True
        Me.colPercent.Width = 50
        '
        'colVerse
        '
        Me.colVerse.HeaderText = "Verse"
        Me.colVerse.Name = "colVerse"
        Me.colVerse.ReadOnly = True
        '
        'tabSettings
        '
        Me.tabSettings.Controls.Add(Me.GroupBox3)
        Me.tabSettings.Controls.Add(Me.GroupBox2)
        Me.tabSettings.Controls.Add(Me.GroupBox1)
        Me.tabSettings.ImageIndex = 1
        Me.tabSettings.Location = New System.Drawing.Point(4, 39)
        Me.tabSettings.Name = "tabSettings"
        Me.tabSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSettings.Size = New System.Drawing.Size(457, 299)
        Me.tabSettings.TabIndex = 2
        Me.tabSettings.Text = "Settings"
        Me.tabSettings.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pbTimers)
        Me.GroupBox1.Controls.Add(Me.udEntireVerse)
        Me.GroupBox1.Controls.Add(Me.udFirstWord)
        Me.GroupBox1.Controls.Add(Me.lblEntireVerseSeconds)
        Me.GroupBox1.Controls.Add(Me.chkEntireVerse)
        Me.GroupBox1.Controls.Add(Me.lblFirstWordSeconds)
        Me.GroupBox1.Controls.Add(Me.chkFirstWord)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 73)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "&Timers"
        '
        'chkFirstWord
        '
        Me.chkFirstWord.AutoSize = True
        Me.chkFirstWord.Location = New System.Drawing.Point(77, 24)
        Me.chkFirstWord.Name = "chkFirstWord"
        Me.chkFirstWord.Size = New System.Drawing.Size(71, 17)
        Me.chkFirstWord.TabIndex = 0
        Me.chkFirstWord.Text = "&First word"
        Me.chkFirstWord.UseVisualStyleBackColor = True
        '
        'lblFirstWordSeconds
        '
        Me.lblFirstWordSeconds.AutoSize = True
        Me.lblFirstWordSeconds.Location = New System.Drawing.Point(211, 25)
        Me.lblFirstWordSeconds.Name = "lblFirstWordSeconds"
        Me.lblFirstWordSeconds.Size = New System.Drawing.Size(47, 13)
        Me.lblFirstWordSeconds.TabIndex = 2
        Me.lblFirstWordSeconds.Text = "seconds"
        '
        'chkEntireVerse
        '
        Me.chkEntireVerse.AutoSize = True
        Me.chkEntireVerse.Location = New System.Drawing.Point(77, 47)
        Me.chkEntireVerse.Name = "chkEntireVerse"
        Me.chkEntireVerse.Size = New System.Drawing.Size(86, 17)
        Me.chkEntireVerse.TabIndex = 3
        Me.chkEntireVerse.Text = "&Whole verse"
        Me.chkEntireVerse.UseVisualStyleBackColor = True
        '
        'lblEntireVerseSeconds
        '
        Me.lblEntireVerseSeconds.AutoSize = True
        Me.lblEntireVerseSeconds.Location = New System.Drawing.Point(211, 48)
        Me.lblEntireVerseSeconds.Name = "lblEntireVerseSeconds"
        Me.lblEntireVerseSeconds.Size = New System.Drawing.Size(47, 13)
        Me.lblEntireVerseSeconds.TabIndex = 5
        Me.lblEntireVerseSeconds.Text = "seconds"
        '
        'udFirstWord
        '
        Me.udFirstWord.Location = New System.Drawing.Point(165, 23)
        Me.udFirstWord.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.udFirstWord.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.udFirstWord.Name = "udFirstWord"
        Me.udFirstWord.Size = New System.Drawing.Size(40, 20)
        Me.udFirstWord.TabIndex = 6
        Me.udFirstWord.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udFirstWord.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'udEntireVerse
        '
        Me.udEntireVerse.Location = New System.Drawing.Point(165, 46)
        Me.udEntireVerse.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.udEntireVerse.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.udEntireVerse.Name = "udEntireVerse"
        Me.udEntireVerse.Size = New System.Drawing.Size(40, 20)
        Me.udEntireVerse.TabIndex = 7
        Me.udEntireVerse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udEntireVerse.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'pbTimers
        '
        Me.pbTimers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbTimers.Image = My.Resources.Resources.history
        Me.pbTimers.Location = New System.Drawing.Point(25, 25)
        Me.pbTimers.Name = "pbTimers"
        Me.pbTimers.Size = New System.Drawing.Size(32, 32)
        Me.pbTimers.TabIndex = 12
        Me.pbTimers.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkReference)
        Me.GroupBox2.Controls.Add(Me.chkBook)
        Me.GroupBox2.Controls.Add(Me.pbAudio)
        Me.GroupBox2.Controls.Add(Me.chkWarning)
        Me.GroupBox2.Controls.Add(Me.chkError)
        Me.GroupBox2.Controls.Add(Me.chkGoodJob)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 86)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(330, 93)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "&Sound Effects"
        '
        'chkGoodJob
        '
        Me.chkGoodJob.AutoSize = True
        Me.chkGoodJob.Location = New System.Drawing.Point(165, 18)
        Me.chkGoodJob.Name = "chkGoodJob"
        Me.chkGoodJob.Size = New System.Drawing.Size(75, 17)
        Me.chkGoodJob.TabIndex = 0
        Me.chkGoodJob.Text = "Good &Job!"
        Me.chkGoodJob.UseVisualStyleBackColor = True
        '
        'chkError
        '
        Me.chkError.AutoSize = True
        Me.chkError.Location = New System.Drawing.Point(165, 41)
        Me.chkError.Name = "chkError"
        Me.chkError.Size = New System.Drawing.Size(48, 17)
        Me.chkError.TabIndex = 1
        Me.chkError.Text = "&Error"
        Me.chkError.UseVisualStyleBackColor = True
        '
        'chkWarning
        '
        Me.chkWarning.AutoSize = True
        Me.chkWarning.Location = New System.Drawing.Point(165, 64)
        Me.chkWarning.Name = "chkWarning"
        Me.chkWarning.Size = New System.Drawing.Size(77, 17)
        Me.chkWarning.TabIndex = 2
        Me.chkWarning.Text = "&Misspelling"
        Me.chkWarning.UseVisualStyleBackColor = True
        '
        'pbAudio
        '
        Me.pbAudio.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbAudio.Image = My.Resources.Resources.audio
        Me.pbAudio.Location = New System.Drawing.Point(25, 18)
        Me.pbAudio.Name = "pbAudio"
        Me.pbAudio.Size = New System.Drawing.Size(32, 32)
        Me.pbAudio.TabIndex = 13
        Me.pbAudio.TabStop = False
        '
        'chkBook
        '
        Me.chkBook.AutoSize = True
        Me.chkBook.Location = New System.Drawing.Point(77, 18)
        Me.chkBook.Name = "chkBook"
        Me.chkBook.Size = New System.Drawing.Size(80, 17)
        Me.chkBook.TabIndex = 14
        Me.chkBook.Text = "&Book name"
        Me.chkBook.UseVisualStyleBackColor = True
        '
        'chkReference
        '
        Me.chkReference.AutoSize = True
        Me.chkReference.Location = New System.Drawing.Point(77, 41)
        Me.chkReference.Name = "chkReference"
        Me.chkReference.Size = New System.Drawing.Size(76, 17)
        Me.chkReference.TabIndex = 15
        Me.chkReference.Text = "&Reference"
        Me.chkReference.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.lblRed)
        Me.GroupBox3.Controls.Add(Me.lblYellow)
        Me.GroupBox3.Controls.Add(Me.lblGreen)
        Me.GroupBox3.Controls.Add(Me.lblBottomYellow)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.udBottomYellow)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.udBottomGreen)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 185)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 103)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "&Grading"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(73, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = ">="
        '
        'udBottomGreen
        '
        Me.udBottomGreen.Location = New System.Drawing.Point(98, 20)
        Me.udBottomGreen.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.udBottomGreen.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.udBottomGreen.Name = "udBottomGreen"
        Me.udBottomGreen.Size = New System.Drawing.Size(40, 20)
        Me.udBottomGreen.TabIndex = 7
        Me.udBottomGreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udBottomGreen.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(73, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = ">="
        '
        'udBottomYellow
        '
        Me.udBottomYellow.Location = New System.Drawing.Point(98, 46)
        Me.udBottomYellow.Maximum = New Decimal(New Integer() {98, 0, 0, 0})
        Me.udBottomYellow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.udBottomYellow.Name = "udBottomYellow"
        Me.udBottomYellow.Size = New System.Drawing.Size(40, 20)
        Me.udBottomYellow.TabIndex = 10
        Me.udBottomYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.udBottomYellow.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(73, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "<"
        '
        'lblBottomYellow
        '
        Me.lblBottomYellow.AutoSize = True
        Me.lblBottomYellow.Location = New System.Drawing.Point(102, 75)
        Me.lblBottomYellow.Name = "lblBottomYellow"
        Me.lblBottomYellow.Size = New System.Drawing.Size(19, 13)
        Me.lblBottomYellow.TabIndex = 13
        Me.lblBottomYellow.Text = "80"
        '
        'lblGreen
        '
        Me.lblGreen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblGreen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGreen.Location = New System.Drawing.Point(144, 21)
        Me.lblGreen.Name = "lblGreen"
        Me.lblGreen.Size = New System.Drawing.Size(98, 16)
        Me.lblGreen.TabIndex = 14
        Me.lblGreen.Text = "Passing color"
        '
        'lblYellow
        '
        Me.lblYellow.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblYellow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblYellow.Location = New System.Drawing.Point(144, 49)
        Me.lblYellow.Name = "lblYellow"
        Me.lblYellow.Size = New System.Drawing.Size(98, 16)
        Me.lblYellow.TabIndex = 15
        Me.lblYellow.Text = "Questionable color"
        '
        'lblRed
        '
        Me.lblRed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRed.Location = New System.Drawing.Point(144, 74)
        Me.lblRed.Name = "lblRed"
        Me.lblRed.Size = New System.Drawing.Size(98, 16)
        Me.lblRed.TabIndex = 16
        Me.lblRed.Text = "Needs work color"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = My.Resources.Resources.color
        Me.PictureBox1.Location = New System.Drawing.Point(21, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'tabVerses
        '
        Me.tabVerses.Controls.Add(Me.tvContent)
        Me.tabVerses.ImageIndex = 0
        Me.tabVerses.Location = New System.Drawing.Point(4, 39)
        Me.tabVerses.Name = "tabVerses"
        Me.tabVerses.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVerses.Size = New System.Drawing.Size(457, 299)
        Me.tabVerses.TabIndex = 1
        Me.tabVerses.Text = "Verses"
        Me.tabVerses.UseVisualStyleBackColor = True
        '
        'tvContent
        '
        Me.tvContent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvContent.CheckBoxes = True
        Me.tvContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvContent.Location = New System.Drawing.Point(3, 3)
        Me.tvContent.Name = "tvContent"
        Me.tvContent.Size = New System.Drawing.Size(451, 293)
        Me.tvContent.TabIndex = 4
        '
        'tabs
        '
        Me.tabs.Controls.Add(Me.tabVerses)
        Me.tabs.Controls.Add(Me.tabSettings)
        Me.tabs.Controls.Add(Me.tabScoring)
        Me.tabs.Controls.Add(Me.tabSession)
        Me.tabs.ImageList = Me.ilTabs
        Me.tabs.Location = New System.Drawing.Point(12, 12)
        Me.tabs.Name = "tabs"
        Me.tabs.SelectedIndex = 0
        Me.tabs.Size = New System.Drawing.Size(465, 342)
        Me.tabs.TabIndex = 0
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(489, 410)
        Me.Controls.Add(Me.btnUse)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tabs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Options"
        Me.tabSession.ResumeLayout(False)
        CType(Me.dgvSession, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabScoring.ResumeLayout(False)
        CType(Me.dgvScoring, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSettings.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.udFirstWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udEntireVerse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbTimers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pbAudio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.udBottomGreen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udBottomYellow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabVerses.ResumeLayout(False)
        Me.tabs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClose As Button
    Friend WithEvents btnReset As Button
    Friend WithEvents btnUse As Button
    Friend WithEvents ilTabs As ImageList
    Friend WithEvents ilUserStates As ImageList
    Friend WithEvents tabSession As TabPage
    Friend WithEvents dgvSession As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents tabScoring As TabPage
    Friend WithEvents dgvScoring As DataGridView
    Friend WithEvents colVerse As DataGridViewTextBoxColumn
    Friend WithEvents colPercent As DataGridViewTextBoxColumn
    Friend WithEvents clmAsked As DataGridViewTextBoxColumn
    Friend WithEvents clmCorrect As DataGridViewTextBoxColumn
    Friend WithEvents tabSettings As TabPage
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lblRed As Label
    Friend WithEvents lblYellow As Label
    Friend WithEvents lblGreen As Label
    Friend WithEvents lblBottomYellow As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents udBottomYellow As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents udBottomGreen As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents chkReference As CheckBox
    Friend WithEvents chkBook As CheckBox
    Friend WithEvents pbAudio As PictureBox
    Friend WithEvents chkWarning As CheckBox
    Friend WithEvents chkError As CheckBox
    Friend WithEvents chkGoodJob As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents pbTimers As PictureBox
    Friend WithEvents udEntireVerse As NumericUpDown
    Friend WithEvents udFirstWord As NumericUpDown
    Friend WithEvents lblEntireVerseSeconds As Label
    Friend WithEvents chkEntireVerse As CheckBox
    Friend WithEvents lblFirstWordSeconds As Label
    Friend WithEvents chkFirstWord As CheckBox
    Friend WithEvents tabVerses As TabPage
    Friend WithEvents tvContent As TreeView
    Friend WithEvents tabs As TabControl
End Class
