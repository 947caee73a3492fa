<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
	Inherits System.Windows.Forms.Form

	'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

	'Requise par le Concepteur Windows Form
	Private components As System.ComponentModel.IContainer

	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.grpStudents = New System.Windows.Forms.GroupBox()
		Me.lblStudents = New System.Windows.Forms.Label()
		Me.trkStudents = New System.Windows.Forms.TrackBar()
		Me.btnStudent = New System.Windows.Forms.Button()
		Me.grpSources = New System.Windows.Forms.GroupBox()
		Me.txtExternalR = New System.Windows.Forms.TextBox()
		Me.txtExternalL = New System.Windows.Forms.TextBox()
		Me.txtNone = New System.Windows.Forms.TextBox()
		Me.txtStudent = New System.Windows.Forms.TextBox()
		Me.txtTeacher = New System.Windows.Forms.TextBox()
		Me.txtTeacherPC = New System.Windows.Forms.TextBox()
		Me.txtAudioCD = New System.Windows.Forms.TextBox()
		Me.txtMediaFile = New System.Windows.Forms.TextBox()
		Me.txtMSU = New System.Windows.Forms.TextBox()
		Me.chkMSU = New System.Windows.Forms.CheckBox()
		Me.chkMediaFile = New System.Windows.Forms.CheckBox()
		Me.chkNone = New System.Windows.Forms.CheckBox()
		Me.chkTeacherPC = New System.Windows.Forms.CheckBox()
		Me.chkExternalL = New System.Windows.Forms.CheckBox()
		Me.chkExternalR = New System.Windows.Forms.CheckBox()
		Me.chkAudioCD = New System.Windows.Forms.CheckBox()
		Me.chkStudent = New System.Windows.Forms.CheckBox()
		Me.chkTeacher = New System.Windows.Forms.CheckBox()
		Me.btnGenerate = New System.Windows.Forms.Button()
		Me.btnExport = New System.Windows.Forms.Button()
		Me.btnLayout = New System.Windows.Forms.Button()
		Me.pnlWhite = New System.Windows.Forms.Panel()
		Me.picMenuRight = New System.Windows.Forms.PictureBox()
		Me.picMenuLeft = New System.Windows.Forms.PictureBox()
		Me.picBoxLeft = New System.Windows.Forms.PictureBox()
		Me.picMinimize = New System.Windows.Forms.PictureBox()
		Me.picBoxRight = New System.Windows.Forms.PictureBox()
		Me.picClose = New System.Windows.Forms.PictureBox()
		Me.lblTitle = New System.Windows.Forms.Label()
		Me.pnlRed = New System.Windows.Forms.Panel()
		Me.btnCenterLayout = New System.Windows.Forms.Button()
		Me.btnDemo = New System.Windows.Forms.Button()
		Me.linTop = New System.Windows.Forms.Panel()
		Me.mnuMain = New System.Windows.Forms.MenuStrip()
		Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuExport = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuGenerate = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuDummy = New System.Windows.Forms.ToolStripSeparator()
		Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
		Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
		Me.pnlBlue = New System.Windows.Forms.Panel()
		Me.grpStudents.SuspendLayout()
		CType(Me.trkStudents, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.grpSources.SuspendLayout()
		Me.pnlWhite.SuspendLayout()
		CType(Me.picMenuRight, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picMenuLeft, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picBoxLeft, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picBoxRight, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.picClose, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.pnlRed.SuspendLayout()
		Me.mnuMain.SuspendLayout()
		Me.pnlBlue.SuspendLayout()
		Me.SuspendLayout()
		'
		'grpStudents
		'
		Me.grpStudents.Controls.Add(Me.lblStudents)
		Me.grpStudents.Controls.Add(Me.trkStudents)
		Me.grpStudents.ForeColor = System.Drawing.Color.White
		Me.grpStudents.Location = New System.Drawing.Point(10, 10)
		Me.grpStudents.Name = "grpStudents"
		Me.grpStudents.Size = New System.Drawing.Size(510, 75)
		Me.grpStudents.TabIndex = 0
		Me.grpStudents.TabStop = False
		Me.grpStudents.Text = "Elèves"
		'
		'lblStudents
		'
		Me.lblStudents.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStudents.ForeColor = System.Drawing.Color.White
		Me.lblStudents.Location = New System.Drawing.Point(440, 18)
		Me.lblStudents.Name = "lblStudents"
		Me.lblStudents.Size = New System.Drawing.Size(64, 45)
		Me.lblStudents.TabIndex = 3
		Me.lblStudents.Text = "15"
		Me.lblStudents.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'trkStudents
		'
		Me.trkStudents.Location = New System.Drawing.Point(6, 19)
		Me.trkStudents.Maximum = 30
		Me.trkStudents.Name = "trkStudents"
		Me.trkStudents.Size = New System.Drawing.Size(428, 45)
		Me.trkStudents.TabIndex = 1
		Me.trkStudents.TickStyle = System.Windows.Forms.TickStyle.Both
		Me.trkStudents.Value = 15
		'
		'btnStudent
		'
		Me.btnStudent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnStudent.Image = CType(resources.GetObject("btnStudent.Image"), System.Drawing.Image)
		Me.btnStudent.Location = New System.Drawing.Point(26, 26)
		Me.btnStudent.Name = "btnStudent"
		Me.btnStudent.Size = New System.Drawing.Size(50, 50)
		Me.btnStudent.TabIndex = 10
		Me.btnStudent.Text = "30"
		Me.btnStudent.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.btnStudent.UseVisualStyleBackColor = True
		Me.btnStudent.Visible = False
		'
		'grpSources
		'
		Me.grpSources.Controls.Add(Me.txtExternalR)
		Me.grpSources.Controls.Add(Me.txtExternalL)
		Me.grpSources.Controls.Add(Me.txtNone)
		Me.grpSources.Controls.Add(Me.txtStudent)
		Me.grpSources.Controls.Add(Me.txtTeacher)
		Me.grpSources.Controls.Add(Me.txtTeacherPC)
		Me.grpSources.Controls.Add(Me.txtAudioCD)
		Me.grpSources.Controls.Add(Me.txtMediaFile)
		Me.grpSources.Controls.Add(Me.txtMSU)
		Me.grpSources.Controls.Add(Me.chkMSU)
		Me.grpSources.Controls.Add(Me.chkMediaFile)
		Me.grpSources.Controls.Add(Me.chkNone)
		Me.grpSources.Controls.Add(Me.chkTeacherPC)
		Me.grpSources.Controls.Add(Me.chkExternalL)
		Me.grpSources.Controls.Add(Me.chkExternalR)
		Me.grpSources.Controls.Add(Me.chkAudioCD)
		Me.grpSources.Controls.Add(Me.chkStudent)
		Me.grpSources.Controls.Add(Me.chkTeacher)
		Me.grpSources.ForeColor = System.Drawing.Color.White
		Me.grpSources.Location = New System.Drawing.Point(10, 95)
		Me.grpSources.Name = "grpSources"
		Me.grpSources.Size = New System.Drawing.Size(300, 232)
		Me.grpSources.TabIndex = 2
		Me.grpSources.TabStop = False
		Me.grpSources.Text = "Sources"
		'
		'txtExternalR
		'
		Me.txtExternalR.BackColor = System.Drawing.Color.FloralWhite
		Me.txtExternalR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtExternalR.Location = New System.Drawing.Point(140, 201)
		Me.txtExternalR.Name = "txtExternalR"
		Me.txtExternalR.Size = New System.Drawing.Size(154, 22)
		Me.txtExternalR.TabIndex = 17
		Me.txtExternalR.Tag = "7"
		Me.txtExternalR.Text = "Cassette Audio"
		'
		'txtExternalL
		'
		Me.txtExternalL.BackColor = System.Drawing.Color.FloralWhite
		Me.txtExternalL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtExternalL.Location = New System.Drawing.Point(140, 178)
		Me.txtExternalL.Name = "txtExternalL"
		Me.txtExternalL.Size = New System.Drawing.Size(154, 22)
		Me.txtExternalL.TabIndex = 16
		Me.txtExternalL.Tag = "7"
		Me.txtExternalL.Text = "Lecteur MP3"
		'
		'txtNone
		'
		Me.txtNone.BackColor = System.Drawing.Color.FloralWhite
		Me.txtNone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtNone.Location = New System.Drawing.Point(140, 155)
		Me.txtNone.Name = "txtNone"
		Me.txtNone.Size = New System.Drawing.Size(154, 22)
		Me.txtNone.TabIndex = 15
		Me.txtNone.Tag = "6"
		Me.txtNone.Text = "Aucune"
		'
		'txtStudent
		'
		Me.txtStudent.BackColor = System.Drawing.Color.FloralWhite
		Me.txtStudent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtStudent.Location = New System.Drawing.Point(140, 132)
		Me.txtStudent.Name = "txtStudent"
		Me.txtStudent.Size = New System.Drawing.Size(154, 22)
		Me.txtStudent.TabIndex = 14
		Me.txtStudent.Tag = "4"
		Me.txtStudent.Text = "Micro Elève"
		'
		'txtTeacher
		'
		Me.txtTeacher.BackColor = System.Drawing.Color.FloralWhite
		Me.txtTeacher.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtTeacher.Location = New System.Drawing.Point(140, 109)
		Me.txtTeacher.Name = "txtTeacher"
		Me.txtTeacher.Size = New System.Drawing.Size(154, 22)
		Me.txtTeacher.TabIndex = 13
		Me.txtTeacher.Tag = "5"
		Me.txtTeacher.Text = "Micro Professeur"
		'
		'txtTeacherPC
		'
		Me.txtTeacherPC.BackColor = System.Drawing.Color.FloralWhite
		Me.txtTeacherPC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtTeacherPC.Location = New System.Drawing.Point(140, 86)
		Me.txtTeacherPC.Name = "txtTeacherPC"
		Me.txtTeacherPC.Size = New System.Drawing.Size(154, 22)
		Me.txtTeacherPC.TabIndex = 12
		Me.txtTeacherPC.Tag = "12"
		Me.txtTeacherPC.Text = "PC Professeur"
		'
		'txtAudioCD
		'
		Me.txtAudioCD.BackColor = System.Drawing.Color.FloralWhite
		Me.txtAudioCD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtAudioCD.Location = New System.Drawing.Point(140, 63)
		Me.txtAudioCD.Name = "txtAudioCD"
		Me.txtAudioCD.Size = New System.Drawing.Size(154, 22)
		Me.txtAudioCD.TabIndex = 11
		Me.txtAudioCD.Tag = "2"
		Me.txtAudioCD.Text = "CD Audio du PC"
		'
		'txtMediaFile
		'
		Me.txtMediaFile.BackColor = System.Drawing.Color.FloralWhite
		Me.txtMediaFile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtMediaFile.Location = New System.Drawing.Point(140, 40)
		Me.txtMediaFile.Name = "txtMediaFile"
		Me.txtMediaFile.Size = New System.Drawing.Size(154, 22)
		Me.txtMediaFile.TabIndex = 10
		Me.txtMediaFile.Tag = "1"
		Me.txtMediaFile.Text = "Fichier Multimédia"
		'
		'txtMSU
		'
		Me.txtMSU.BackColor = System.Drawing.Color.FloralWhite
		Me.txtMSU.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
		Me.txtMSU.Location = New System.Drawing.Point(140, 17)
		Me.txtMSU.Name = "txtMSU"
		Me.txtMSU.Size = New System.Drawing.Size(154, 22)
		Me.txtMSU.TabIndex = 9
		Me.txtMSU.Tag = "0"
		Me.txtMSU.Text = "Fichier MU"
		'
		'chkMSU
		'
		Me.chkMSU.AutoSize = True
		Me.chkMSU.Checked = True
		Me.chkMSU.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkMSU.Location = New System.Drawing.Point(6, 19)
		Me.chkMSU.Name = "chkMSU"
		Me.chkMSU.Size = New System.Drawing.Size(50, 17)
		Me.chkMSU.TabIndex = 8
		Me.chkMSU.Text = "MSU"
		Me.chkMSU.UseVisualStyleBackColor = True
		'
		'chkMediaFile
		'
		Me.chkMediaFile.AutoSize = True
		Me.chkMediaFile.Checked = True
		Me.chkMediaFile.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkMediaFile.Location = New System.Drawing.Point(6, 42)
		Me.chkMediaFile.Name = "chkMediaFile"
		Me.chkMediaFile.Size = New System.Drawing.Size(79, 17)
		Me.chkMediaFile.TabIndex = 7
		Me.chkMediaFile.Text = "Media File"
		Me.chkMediaFile.UseVisualStyleBackColor = True
		'
		'chkNone
		'
		Me.chkNone.AutoSize = True
		Me.chkNone.Checked = True
		Me.chkNone.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkNone.Location = New System.Drawing.Point(6, 157)
		Me.chkNone.Name = "chkNone"
		Me.chkNone.Size = New System.Drawing.Size(54, 17)
		Me.chkNone.TabIndex = 6
		Me.chkNone.Text = "None"
		Me.chkNone.UseVisualStyleBackColor = True
		'
		'chkTeacherPC
		'
		Me.chkTeacherPC.AutoSize = True
		Me.chkTeacherPC.Checked = True
		Me.chkTeacherPC.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkTeacherPC.Location = New System.Drawing.Point(6, 88)
		Me.chkTeacherPC.Name = "chkTeacherPC"
		Me.chkTeacherPC.Size = New System.Drawing.Size(80, 17)
		Me.chkTeacherPC.TabIndex = 5
		Me.chkTeacherPC.Tag = "12"
		Me.chkTeacherPC.Text = "Teacher PC"
		Me.chkTeacherPC.UseVisualStyleBackColor = True
		'
		'chkExternalL
		'
		Me.chkExternalL.AutoSize = True
		Me.chkExternalL.Location = New System.Drawing.Point(6, 180)
		Me.chkExternalL.Name = "chkExternalL"
		Me.chkExternalL.Size = New System.Drawing.Size(128, 17)
		Me.chkExternalL.TabIndex = 4
		Me.chkExternalL.Tag = "7"
		Me.chkExternalL.Text = "Dual Channel PSI (L)"
		Me.chkExternalL.UseVisualStyleBackColor = True
		'
		'chkExternalR
		'
		Me.chkExternalR.AutoSize = True
		Me.chkExternalR.Location = New System.Drawing.Point(6, 203)
		Me.chkExternalR.Name = "chkExternalR"
		Me.chkExternalR.Size = New System.Drawing.Size(130, 17)
		Me.chkExternalR.TabIndex = 3
		Me.chkExternalR.Tag = "7"
		Me.chkExternalR.Text = "Dual Channel PSI (R)"
		Me.chkExternalR.UseVisualStyleBackColor = True
		'
		'chkAudioCD
		'
		Me.chkAudioCD.AutoSize = True
		Me.chkAudioCD.Checked = True
		Me.chkAudioCD.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkAudioCD.Location = New System.Drawing.Point(6, 65)
		Me.chkAudioCD.Name = "chkAudioCD"
		Me.chkAudioCD.Size = New System.Drawing.Size(91, 17)
		Me.chkAudioCD.TabIndex = 2
		Me.chkAudioCD.Text = "PC Audio CD"
		Me.chkAudioCD.UseVisualStyleBackColor = True
		'
		'chkStudent
		'
		Me.chkStudent.AutoSize = True
		Me.chkStudent.Checked = True
		Me.chkStudent.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkStudent.Location = New System.Drawing.Point(6, 134)
		Me.chkStudent.Name = "chkStudent"
		Me.chkStudent.Size = New System.Drawing.Size(67, 17)
		Me.chkStudent.TabIndex = 1
		Me.chkStudent.Text = "Student"
		Me.chkStudent.UseVisualStyleBackColor = True
		'
		'chkTeacher
		'
		Me.chkTeacher.AutoSize = True
		Me.chkTeacher.Checked = True
		Me.chkTeacher.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkTeacher.Location = New System.Drawing.Point(6, 111)
		Me.chkTeacher.Name = "chkTeacher"
		Me.chkTeacher.Size = New System.Drawing.Size(64, 17)
		Me.chkTeacher.TabIndex = 0
		Me.chkTeacher.Text = "Teacher"
		Me.chkTeacher.UseVisualStyleBackColor = True
		'
		'btnGenerate
		'
		Me.btnGenerate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnGenerate.ForeColor = System.Drawing.Color.White
		Me.btnGenerate.Image = CType(resources.GetObject("btnGenerate.Image"), System.Drawing.Image)
		Me.btnGenerate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnGenerate.Location = New System.Drawing.Point(320, 281)
		Me.btnGenerate.Name = "btnGenerate"
		Me.btnGenerate.Size = New System.Drawing.Size(201, 45)
		Me.btnGenerate.TabIndex = 4
		Me.btnGenerate.Text = "Générer"
		Me.btnGenerate.UseVisualStyleBackColor = True
		'
		'btnExport
		'
		Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnExport.ForeColor = System.Drawing.Color.White
		Me.btnExport.Image = CType(resources.GetObject("btnExport.Image"), System.Drawing.Image)
		Me.btnExport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnExport.Location = New System.Drawing.Point(320, 102)
		Me.btnExport.Name = "btnExport"
		Me.btnExport.Size = New System.Drawing.Size(201, 45)
		Me.btnExport.TabIndex = 8
		Me.btnExport.Text = "Exporter le nom des Sources"
		Me.btnExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
		Me.btnExport.UseVisualStyleBackColor = True
		'
		'btnLayout
		'
		Me.btnLayout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnLayout.ForeColor = System.Drawing.Color.White
		Me.btnLayout.Image = CType(resources.GetObject("btnLayout.Image"), System.Drawing.Image)
		Me.btnLayout.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnLayout.Location = New System.Drawing.Point(320, 226)
		Me.btnLayout.Name = "btnLayout"
		Me.btnLayout.Size = New System.Drawing.Size(201, 45)
		Me.btnLayout.TabIndex = 9
		Me.btnLayout.Text = "Disposition"
		Me.btnLayout.UseVisualStyleBackColor = True
		'
		'pnlWhite
		'
		Me.pnlWhite.BackColor = System.Drawing.Color.White
		Me.pnlWhite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pnlWhite.Controls.Add(Me.picMenuRight)
		Me.pnlWhite.Controls.Add(Me.picMenuLeft)
		Me.pnlWhite.Controls.Add(Me.picBoxLeft)
		Me.pnlWhite.Controls.Add(Me.picMinimize)
		Me.pnlWhite.Controls.Add(Me.picBoxRight)
		Me.pnlWhite.Controls.Add(Me.picClose)
		Me.pnlWhite.Controls.Add(Me.lblTitle)
		Me.pnlWhite.Controls.Add(Me.pnlRed)
		Me.pnlWhite.Controls.Add(Me.linTop)
		Me.pnlWhite.Controls.Add(Me.mnuMain)
		Me.pnlWhite.Location = New System.Drawing.Point(0, 0)
		Me.pnlWhite.Name = "pnlWhite"
		Me.pnlWhite.Size = New System.Drawing.Size(552, 424)
		Me.pnlWhite.TabIndex = 11
		'
		'picMenuRight
		'
		Me.picMenuRight.Image = CType(resources.GetObject("picMenuRight.Image"), System.Drawing.Image)
		Me.picMenuRight.Location = New System.Drawing.Point(266, 5)
		Me.picMenuRight.Name = "picMenuRight"
		Me.picMenuRight.Size = New System.Drawing.Size(2, 21)
		Me.picMenuRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picMenuRight.TabIndex = 20
		Me.picMenuRight.TabStop = False
		'
		'picMenuLeft
		'
		Me.picMenuLeft.Image = CType(resources.GetObject("picMenuLeft.Image"), System.Drawing.Image)
		Me.picMenuLeft.Location = New System.Drawing.Point(8, 5)
		Me.picMenuLeft.Name = "picMenuLeft"
		Me.picMenuLeft.Size = New System.Drawing.Size(2, 21)
		Me.picMenuLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picMenuLeft.TabIndex = 19
		Me.picMenuLeft.TabStop = False
		'
		'picBoxLeft
		'
		Me.picBoxLeft.Image = CType(resources.GetObject("picBoxLeft.Image"), System.Drawing.Image)
		Me.picBoxLeft.Location = New System.Drawing.Point(485, 5)
		Me.picBoxLeft.Name = "picBoxLeft"
		Me.picBoxLeft.Size = New System.Drawing.Size(2, 21)
		Me.picBoxLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picBoxLeft.TabIndex = 17
		Me.picBoxLeft.TabStop = False
		'
		'picMinimize
		'
		Me.picMinimize.Image = CType(resources.GetObject("picMinimize.Image"), System.Drawing.Image)
		Me.picMinimize.Location = New System.Drawing.Point(487, 5)
		Me.picMinimize.Name = "picMinimize"
		Me.picMinimize.Size = New System.Drawing.Size(21, 21)
		Me.picMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picMinimize.TabIndex = 16
		Me.picMinimize.TabStop = False
		'
		'picBoxRight
		'
		Me.picBoxRight.Image = CType(resources.GetObject("picBoxRight.Image"), System.Drawing.Image)
		Me.picBoxRight.Location = New System.Drawing.Point(538, 5)
		Me.picBoxRight.Name = "picBoxRight"
		Me.picBoxRight.Size = New System.Drawing.Size(2, 21)
		Me.picBoxRight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picBoxRight.TabIndex = 15
		Me.picBoxRight.TabStop = False
		'
		'picClose
		'
		Me.picClose.Image = CType(resources.GetObject("picClose.Image"), System.Drawing.Image)
		Me.picClose.Location = New System.Drawing.Point(508, 5)
		Me.picClose.Name = "picClose"
		Me.picClose.Size = New System.Drawing.Size(30, 21)
		Me.picClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
		Me.picClose.TabIndex = 14
		Me.picClose.TabStop = False
		'
		'lblTitle
		'
		Me.lblTitle.AutoSize = True
		Me.lblTitle.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitle.Location = New System.Drawing.Point(10, 35)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.Size = New System.Drawing.Size(394, 25)
		Me.lblTitle.TabIndex = 13
		Me.lblTitle.Text = "Assistant de Configuration Sanako Lab 100"
		Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'pnlRed
		'
		Me.pnlRed.BackColor = System.Drawing.Color.FromArgb(CType(CType(184, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.pnlRed.Controls.Add(Me.btnCenterLayout)
		Me.pnlRed.Controls.Add(Me.btnDemo)
		Me.pnlRed.Controls.Add(Me.grpStudents)
		Me.pnlRed.Controls.Add(Me.grpSources)
		Me.pnlRed.Controls.Add(Me.btnGenerate)
		Me.pnlRed.Controls.Add(Me.btnLayout)
		Me.pnlRed.Controls.Add(Me.btnExport)
		Me.pnlRed.Location = New System.Drawing.Point(10, 75)
		Me.pnlRed.Name = "pnlRed"
		Me.pnlRed.Size = New System.Drawing.Size(530, 336)
		Me.pnlRed.TabIndex = 12
		'
		'btnCenterLayout
		'
		Me.btnCenterLayout.BackColor = System.Drawing.Color.Green
		Me.btnCenterLayout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnCenterLayout.ForeColor = System.Drawing.Color.White
		Me.btnCenterLayout.Location = New System.Drawing.Point(320, 189)
		Me.btnCenterLayout.Name = "btnCenterLayout"
		Me.btnCenterLayout.Size = New System.Drawing.Size(201, 25)
		Me.btnCenterLayout.TabIndex = 11
		Me.btnCenterLayout.Text = "Centrage des icônes ACTIF"
		Me.btnCenterLayout.UseVisualStyleBackColor = False
		'
		'btnDemo
		'
		Me.btnDemo.BackColor = System.Drawing.Color.Green
		Me.btnDemo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnDemo.ForeColor = System.Drawing.Color.White
		Me.btnDemo.Location = New System.Drawing.Point(320, 157)
		Me.btnDemo.Name = "btnDemo"
		Me.btnDemo.Size = New System.Drawing.Size(201, 25)
		Me.btnDemo.TabIndex = 10
		Me.btnDemo.Text = "Mode ""Démo"" ACTIF"
		Me.btnDemo.UseVisualStyleBackColor = False
		'
		'linTop
		'
		Me.linTop.BackColor = System.Drawing.Color.Gray
		Me.linTop.Location = New System.Drawing.Point(10, 65)
		Me.linTop.Name = "linTop"
		Me.linTop.Size = New System.Drawing.Size(530, 3)
		Me.linTop.TabIndex = 11
		'
		'mnuMain
		'
		Me.mnuMain.BackgroundImage = CType(resources.GetObject("mnuMain.BackgroundImage"), System.Drawing.Image)
		Me.mnuMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
		Me.mnuMain.Dock = System.Windows.Forms.DockStyle.None
		Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAbout})
		Me.mnuMain.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
		Me.mnuMain.Location = New System.Drawing.Point(10, 4)
		Me.mnuMain.Name = "mnuMain"
		Me.mnuMain.Size = New System.Drawing.Size(256, 23)
		Me.mnuMain.Stretch = False
		Me.mnuMain.TabIndex = 18
		Me.mnuMain.Text = "MenuStrip1"
		'
		'mnuFile
		'
		Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExport, Me.mnuGenerate, Me.mnuDummy, Me.mnuExit})
		Me.mnuFile.ForeColor = System.Drawing.Color.White
		Me.mnuFile.Margin = New System.Windows.Forms.Padding(120, 0, 0, 0)
		Me.mnuFile.Name = "mnuFile"
		Me.mnuFile.Size = New System.Drawing.Size(54, 19)
		Me.mnuFile.Text = "Fichier"
		'
		'mnuExport
		'
		Me.mnuExport.Name = "mnuExport"
		Me.mnuExport.Size = New System.Drawing.Size(222, 22)
		Me.mnuExport.Text = "Exporter le nom des Sources"
		'
		'mnuGenerate
		'
		Me.mnuGenerate.Name = "mnuGenerate"
		Me.mnuGenerate.Size = New System.Drawing.Size(222, 22)
		Me.mnuGenerate.Text = "Générer le fichier .ECF"
		'
		'mnuDummy
		'
		Me.mnuDummy.Name = "mnuDummy"
		Me.mnuDummy.Size = New System.Drawing.Size(219, 6)
		'
		'mnuExit
		'
		Me.mnuExit.Name = "mnuExit"
		Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
		Me.mnuExit.Size = New System.Drawing.Size(222, 22)
		Me.mnuExit.Text = "Quitter"
		'
		'mnuAbout
		'
		Me.mnuAbout.ForeColor = System.Drawing.Color.White
		Me.mnuAbout.Name = "mnuAbout"
		Me.mnuAbout.Size = New System.Drawing.Size(76, 19)
		Me.mnuAbout.Text = "A propos..."
		'
		'pnlBlue
		'
		Me.pnlBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pnlBlue.Controls.Add(Me.btnStudent)
		Me.pnlBlue.Location = New System.Drawing.Point(0, 423)
		Me.pnlBlue.Name = "pnlBlue"
		Me.pnlBlue.Size = New System.Drawing.Size(552, 402)
		Me.pnlBlue.TabIndex = 12
		'
		'frmMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(227, Byte), Integer), CType(CType(238, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(567, 528)
		Me.Controls.Add(Me.pnlWhite)
		Me.Controls.Add(Me.pnlBlue)
		Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "frmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Assistant de Configuration Sanako Lab 100"
		Me.grpStudents.ResumeLayout(False)
		Me.grpStudents.PerformLayout()
		CType(Me.trkStudents, System.ComponentModel.ISupportInitialize).EndInit()
		Me.grpSources.ResumeLayout(False)
		Me.grpSources.PerformLayout()
		Me.pnlWhite.ResumeLayout(False)
		Me.pnlWhite.PerformLayout()
		CType(Me.picMenuRight, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picMenuLeft, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picBoxLeft, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picMinimize, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picBoxRight, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.picClose, System.ComponentModel.ISupportInitialize).EndInit()
		Me.pnlRed.ResumeLayout(False)
		Me.mnuMain.ResumeLayout(False)
		Me.mnuMain.PerformLayout()
		Me.pnlBlue.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents grpStudents As System.Windows.Forms.GroupBox
	Friend WithEvents trkStudents As System.Windows.Forms.TrackBar
	Friend WithEvents grpSources As System.Windows.Forms.GroupBox
	Friend WithEvents txtExternalR As System.Windows.Forms.TextBox
	Friend WithEvents txtExternalL As System.Windows.Forms.TextBox
	Friend WithEvents txtNone As System.Windows.Forms.TextBox
	Friend WithEvents txtStudent As System.Windows.Forms.TextBox
	Friend WithEvents txtTeacher As System.Windows.Forms.TextBox
	Friend WithEvents txtTeacherPC As System.Windows.Forms.TextBox
	Friend WithEvents txtAudioCD As System.Windows.Forms.TextBox
	Friend WithEvents txtMediaFile As System.Windows.Forms.TextBox
	Friend WithEvents txtMSU As System.Windows.Forms.TextBox
	Friend WithEvents chkMSU As System.Windows.Forms.CheckBox
	Friend WithEvents chkMediaFile As System.Windows.Forms.CheckBox
	Friend WithEvents chkNone As System.Windows.Forms.CheckBox
	Friend WithEvents chkTeacherPC As System.Windows.Forms.CheckBox
	Friend WithEvents chkExternalL As System.Windows.Forms.CheckBox
	Friend WithEvents chkExternalR As System.Windows.Forms.CheckBox
	Friend WithEvents chkAudioCD As System.Windows.Forms.CheckBox
	Friend WithEvents chkStudent As System.Windows.Forms.CheckBox
	Friend WithEvents chkTeacher As System.Windows.Forms.CheckBox
	Friend WithEvents lblStudents As System.Windows.Forms.Label
	Friend WithEvents btnGenerate As System.Windows.Forms.Button
	Friend WithEvents btnExport As System.Windows.Forms.Button
	Friend WithEvents btnLayout As System.Windows.Forms.Button
	Friend WithEvents btnStudent As System.Windows.Forms.Button
	Friend WithEvents pnlWhite As System.Windows.Forms.Panel
	Friend WithEvents lblTitle As System.Windows.Forms.Label
	Friend WithEvents pnlRed As System.Windows.Forms.Panel
	Friend WithEvents linTop As System.Windows.Forms.Panel
	Friend WithEvents picBoxLeft As System.Windows.Forms.PictureBox
	Friend WithEvents picMinimize As System.Windows.Forms.PictureBox
	Friend WithEvents picBoxRight As System.Windows.Forms.PictureBox
	Friend WithEvents picClose As System.Windows.Forms.PictureBox
	Friend WithEvents btnCenterLayout As System.Windows.Forms.Button
	Friend WithEvents btnDemo As System.Windows.Forms.Button
	Friend WithEvents pnlBlue As System.Windows.Forms.Panel
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
	Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGenerate As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents mnuDummy As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picMenuRight As System.Windows.Forms.PictureBox
    Friend WithEvents picMenuLeft As System.Windows.Forms.PictureBox

End Class
