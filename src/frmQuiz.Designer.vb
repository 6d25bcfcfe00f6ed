<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuiz
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuiz))
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.txtWord = New System.Windows.Forms.TextBox()
        Me.tmrStart = New System.Windows.Forms.Timer(Me.components)
        Me.pbStart = New System.Windows.Forms.ProgressBar()
        Me.pbFinish = New System.Windows.Forms.ProgressBar()
        Me.tmrFinish = New System.Windows.Forms.Timer(Me.components)
        Me.btnOptions = New System.Windows.Forms.Button()
        Me.btnQuiz = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.verseCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ss = New System.Windows.Forms.StatusStrip()
        Me.statusIcon = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ss.SuspendLayout()
        Me.SuspendLayout()
        '
        'rtb
        '
        Me.rtb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Top) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.rtb.BackColor = System.Drawing.SystemColors.Control
        Me.rtb.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtb.Location = New System.Drawing.Point(12, 12)
        Me.rtb.Name = "rtb"
        Me.rtb.ReadOnly = True
        Me.rtb.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtb.Size = New System.Drawing.Size(653, 212)
        Me.rtb.TabIndex = 0
        Me.rtb.Text = ""
        '
        'txtWord
        '
        Me.txtWord.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWord.Location = New System.Drawing.Point(12, 238)
        Me.txtWord.Name = "txtWord"
        Me.txtWord.Size = New System.Drawing.Size(94, 24)
        Me.txtWord.TabIndex = 2
        '
        'tmrStart
        '
        Me.tmrStart.Interval = 50
        '
        'pbStart
        '
        Me.pbStart.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbStart.ForeColor = System.Drawing.Color.Maroon
        Me.pbStart.Location = New System.Drawing.Point(113, 237)
        Me.pbStart.Name = "pbStart"
        Me.pbStart.Size = New System.Drawing.Size(364, 10)
        Me.pbStart.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbStart.TabIndex = 4
        Me.pbStart.Visible = False
        '
        'pbFinish
        '
        Me.pbFinish.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbFinish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pbFinish.Location = New System.Drawing.Point(113, 253)
        Me.pbFinish.Maximum = 600
        Me.pbFinish.Name = "pbFinish"
        Me.pbFinish.Size = New System.Drawing.Size(364, 10)
        Me.pbFinish.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbFinish.TabIndex = 5
        Me.pbFinish.Visible = False
        '
        'tmrFinish
        '
        Me.tmrFinish.Interval = 50
        '
        'btnOptions
        '
        Me.btnOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOptions.Image = Global.quiz.My.Resources.Resources.options
        Me.btnOptions.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOptions.Location = New System.Drawing.Point(483, 230)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(89, 40)
        Me.btnOptions.TabIndex = 9
        Me.btnOptions.Text = "&Options"
        Me.btnOptions.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOptions.UseVisualStyleBackColor = True
        '
        'btnQuiz
        '
        Me.btnQuiz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnQuiz.Image = Global.quiz.My.Resources.Resources.quizMe
        Me.btnQuiz.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnQuiz.Location = New System.Drawing.Point(12, 230)
        Me.btnQuiz.Name = "btnQuiz"
        Me.btnQuiz.Size = New System.Drawing.Size(94, 40)
        Me.btnQuiz.TabIndex = 3
        Me.btnQuiz.Text = "&Quiz me!"
        Me.btnQuiz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQuiz.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Image = Global.quiz.My.Resources.Resources.close
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClose.Location = New System.Drawing.Point(578, 230)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 40)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "&Close"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'verseCount
        '
        Me.verseCount.Name = "verseCount"
        Me.verseCount.Size = New System.Drawing.Size(171, 33)
        Me.verseCount.Text = "Quizzing from a pool of 1 verse"
        '
        'ss
        '
        Me.ss.AutoSize = False
        Me.ss.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ss.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.verseCount, Me.statusIcon})
        Me.ss.Location = New System.Drawing.Point(0, 277)
        Me.ss.Name = "ss"
        Me.ss.Size = New System.Drawing.Size(678, 38)
        Me.ss.TabIndex = 12
        Me.ss.Text = "hello"
        '
        'statusIcon
        '
        Me.statusIcon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.statusIcon.Image = Global.quiz.My.Resources.Resources.correct
        Me.statusIcon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.statusIcon.Name = "statusIcon"
        Me.statusIcon.ShowDropDownArrow = False
        Me.statusIcon.Size = New System.Drawing.Size(36, 36)
        Me.statusIcon.Text = "ToolStripDropDownButton1"
        Me.statusIcon.Visible = False
        '
        'frmQuiz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(678, 315)
        Me.Controls.Add(Me.ss)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.pbFinish)
        Me.Controls.Add(Me.pbStart)
        Me.Controls.Add(Me.btnQuiz)
        Me.Controls.Add(Me.txtWord)
        Me.Controls.Add(Me.rtb)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(641, 194)
        Me.Name = "frmQuiz"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ixrovio-Quizzer (2013-14 ESV)"
        Me.ss.ResumeLayout(False)
        Me.ss.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rtb As System.Windows.Forms.RichTextBox
    Friend WithEvents txtWord As System.Windows.Forms.TextBox
    Friend WithEvents btnQuiz As System.Windows.Forms.Button
    Friend WithEvents tmrStart As System.Windows.Forms.Timer
    Friend WithEvents pbStart As System.Windows.Forms.ProgressBar
    Friend WithEvents pbFinish As System.Windows.Forms.ProgressBar
    Friend WithEvents tmrFinish As System.Windows.Forms.Timer
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents verseCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ss As System.Windows.Forms.StatusStrip
    Friend WithEvents statusIcon As System.Windows.Forms.ToolStripDropDownButton

End Class
