' Builds an INI-style classroom layout file from a 7-by-10 grid of seat buttons and a list of
' program sources. On load, the form reads the installed lab software's version from the registry,
' choosing the key by OS bitness, and quits if it is absent; the major version then picks ASCII or
' Unicode output. Initialisations creates the seat grid at run time and restores source names from
' a .cfg file that btnExport writes in the same nine-line order. Seats come either from clicks
' (btnStudent_Click) or from the trackbar count; btnGenerate fills Boutons if needed, calls
' CenterButtons for offsets, then writes every section.
Imports System.IO
Imports Microsoft.Win32	' Accès à la base de registre
Imports System.Environment.SpecialFolder

Public Class frmMain

' Dedifition du nb max d'élèves
Const ciMaxStudents = 30

' Définition de la structure "zStudent"
Structure zStudent
	''' <summary>
	''' Pos is the seat's 1-based order number; Row and Col are grid coordinates, with row 0 being
	''' the bottom row of the on-screen grid.
	''' </summary>
	Public Pos As Integer
	Public Row As Integer
	Public Col As Integer
End Structure

' Déplacement de la fenêtre de l'application
Dim NewPoint As Point
''' <summary>
''' Cursor offset from the form's top-left corner, captured on MouseDown and reused on every
''' MouseMove while dragging.
''' </summary>
Dim X As Integer, Y As Integer

' Définition de variables "Built-In"
Dim bNewMap As Boolean = True
''' <summary>
''' Stays 0 when the version string has no dot; any value above 9 selects Unicode output.
''' </summary>
Dim iMajorVersion As Integer = 0
Dim sSoftwareVersion As String = ""

' Définition de variables "Custom"
Dim xStudent As Integer
''' <summary>
''' xStudent is the number of seats placed and also the highest used index in Boutons.
''' </summary>
Dim xDelta As Integer
''' <summary>
''' Offsets added to every seat coordinate at generation; CenterButtons resets them to 0 when
''' centering is off.
''' </summary>
Dim yDelta As Integer

' Définition des Boutons pour la création des plans de tables
Dim btn() As Button
''' <summary>
''' Indexed 1..ciMaxStudents; slot 0 is never filled.
''' </summary>
Dim Boutons() As zStudent

' Constantes des 2 entrées du Registre
Const csHKLM32 As String = "HKEY_LOCAL_MACHINE\Software\Sanako\Lab\Lab100\Settings"
''' <summary>
''' On a 64-bit OS, 32-bit applications keep their HKLM keys under WOW6432Node.
''' </summary>
Const csHKLM64 As String = "HKEY_LOCAL_MACHINE\Software\WOW6432Node\Sanako\Lab\Lab100\Settings"


' Déplacement via la méthode MouseDown
Private Sub Control_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles pnlWhite.MouseDown, _
pnlRed.MouseDown, _
linTop.MouseDown, _
lblTitle.MouseDown
	' Example: cursor at X=500 with the form at 400 gives X=100, so the grabbed point stays under
	' the cursor during the drag.
	X = MousePosition.X - Me.Location.X
	Y = MousePosition.Y - Me.Location.Y
End Sub

Private Sub Control_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles pnlWhite.MouseMove, _
pnlRed.MouseMove, _
linTop.MouseMove, _
lblTitle.MouseMove
	' The form moves only while the left button is held, placed at the cursor minus the saved
	' offset.
	If e.Button = System.Windows.Forms.MouseButtons.Left Then
		NewPoint = MousePosition
		NewPoint.X -= X
		NewPoint.Y -= Y
		Me.Location = NewPoint
	End If
End Sub


' Formulaire "Load"
Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

	' Redimensionnement de la fenêtre
	Me.Size = pnlWhite.Size

	' Définition du nb d'élèves, des Boutons, etc...
	ReDim Boutons(0 To ciMaxStudents)
	ReDim btn(0 To 69)

	' Découverte de l'Architecture du PC (32 ou 64 bits ?)
	Dim sHKLM As String

	If System.Environment.Is64BitOperatingSystem Then
		sHKLM = csHKLM64
	Else
		sHKLM = csHKLM32
	End If

	' Lecture de la version de Sanako Lab 100 installée
	sSoftwareVersion = CStr(Registry.GetValue(sHKLM, "InstallVersion", Nothing))

	' Registry.GetValue returns Nothing when the key or value is missing, and CStr keeps it
	' Nothing; End then stops the application immediately.
	If sSoftwareVersion Is Nothing Then
		MsgBox("Le logiciel Sanako Lab 100 DOIT être installé...", vbCritical, "Erreur critique")
		End
	Else
		If sSoftwareVersion.Contains(".") Then
			' Example: "10.2.1" has its dot at position 3, Left takes "10" and Val gives 10
			' (Unicode); "9.5" gives 9 (ASCII).
			iMajorVersion = Val(Microsoft.VisualBasic.Left(sSoftwareVersion, InStr(sSoftwareVersion, ".") - 1))
		End If
	End If

	' Initialisations (Appel)
	Initialisations()

End Sub

' Minimisation
Private Sub picMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimize.Click
	Me.WindowState = FormWindowState.Minimized
End Sub

' Fermeture
Private Sub picClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picClose.Click
	End
End Sub
Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
	' Shown modally and centered over this form.
	frmSplash.StartPosition = FormStartPosition.CenterParent
	frmSplash.ShowDialog()
End Sub
Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
	 End
End Sub
Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
	' The menu items reuse the button handlers; passing Nothing is harmless because neither
	' handler reads sender.
	btnExport_Click(Nothing, e)
End Sub
Private Sub mnuGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGenerate.Click
	btnGenerate_Click(Nothing, e)
End Sub

' Exportation du Nom des Sources
Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click

	' Stored beside the executable and named after the product; Initialisations reads it back at
	' startup.
	Dim sFile As String = Path.Combine(Application.StartupPath, Application.ProductName & ".cfg")
	Dim encoding As System.Text.Encoding = System.Text.Encoding.ASCII
	If iMajorVersion > 9 Then
		encoding = System.Text.Encoding.Unicode
	End If

	Dim myIniFileWriter As New StreamWriter(sFile, False, System.Text.Encoding.Unicode)

	Try
		' The nine-line order must match the ReadLine order in Initialisations, or the names come
		' back in the wrong text boxes.
		myIniFileWriter.WriteLine(txtMSU.Text)
		myIniFileWriter.WriteLine(txtMediaFile.Text)
		myIniFileWriter.WriteLine(txtAudioCD.Text)
		myIniFileWriter.WriteLine(txtTeacherPC.Text)
		myIniFileWriter.WriteLine(txtTeacher.Text)
		myIniFileWriter.WriteLine(txtStudent.Text)
		myIniFileWriter.WriteLine(txtNone.Text)
		myIniFileWriter.WriteLine(txtExternalL.Text)
		myIniFileWriter.WriteLine(txtExternalR.Text)

		MsgBox("Fichier " & sFile & " créé avec succès.", vbExclamation, "Félicitations !")

	Finally
		' Runs even if a write throws, so the file handle is released.
		If myIniFileWriter IsNot Nothing Then
			myIniFileWriter.Close()
		End If
	End Try

End Sub

' Centrage des icônes dans le .ECF
Private Sub btnCenterLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCenterLayout.Click
	' The button's colour is its only state: Maroon means off, Green means on. CenterButtons tests
	' for "not Maroon".
	If btnCenterLayout.BackColor = Color.Maroon Then
		btnCenterLayout.BackColor = Color.Green
		btnCenterLayout.Text = "Centrage des icônes ACTIF"
	Else
		btnCenterLayout.BackColor = Color.Maroon
		btnCenterLayout.Text = "Centrage des icônes INACTIF"
	End If
End Sub

' Mode "Démo" dans le .ECF
Private Sub btnDemo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDemo.Click
	' Same colour-as-state toggle; btnGenerate writes Mode=0 only when this is Green.
	If btnDemo.BackColor = Color.Maroon Then
		btnDemo.BackColor = Color.Green
		btnDemo.Text = "Mode ""Démo"" ACTIF"
	Else
		btnDemo.BackColor = Color.Maroon
		btnDemo.Text = "Mode ""Démo"" INACTIF"
	End If
End Sub


' Générattion du .ECF
Private Sub btnGenerate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGenerate.Click

	' Génération des positions du Plan de Tables
	If bNewMap Or xStudent = 0 Then
		' Used when no seat was clicked, or when every clicked seat was removed. Seats are then
		' laid out in reading order from the bottom row: i=13 gives Row 1, Col 2.
		xStudent = trkStudents.Value
		Dim i As Integer
		For i = 1 To xStudent
			Boutons(i).Pos = i
			Boutons(i).Row = (i - 1) \ 10
			Boutons(i).Col = (i - 1) Mod 10
		Next
	End If

	' Lecture du nombre de Sources à placer
	Dim src As Integer = 0
	' The count feeds the Items line of [PROGRAM_SOURCES] and matches the number of Pos lines
	' written below.
	If chkAudioCD.Checked Then src += 1
	If chkExternalL.Checked Then src += 1
	If chkExternalR.Checked Then src += 1
	If chkMediaFile.Checked Then src += 1
	If chkMSU.Checked Then src += 1
	If chkNone.Checked Then src += 1
	If chkStudent.Checked Then src += 1
	If chkTeacher.Checked Then src += 1
	If chkTeacherPC.Checked Then src += 1

	' Définition du nom de fichier (Common Documents + "\Sanako\Lab100\lab100.ecf")
	Dim sFile As String = Path.Combine(CStr(My.Computer.Registry.GetValue _
		("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", _
		"Common Documents", Nothing)), "Sanako\Lab100\lab100.ecf")

	' Centrage des icônes
	Call CenterButtons()

	' Ecriture du fichier
	Dim encoding As System.Text.Encoding = System.Text.Encoding.ASCII
	' Version above 9 gives Unicode output, otherwise ASCII.
	If iMajorVersion > 9 Then
		encoding = System.Text.Encoding.Unicode
	End If
	Dim myIniFileWriter As New StreamWriter(sFile, False, encoding)
	Dim iPos As Integer = 0

	Try

		' En-tête ".ecf"
		myIniFileWriter.WriteLine("[LAYOUT]")
		myIniFileWriter.WriteLine("Items=" & xStudent.ToString)

		' Elèves
		Dim s As String
		Dim i As Integer
		For i = 1 To xStudent
			' Example: Col 2, Row 1, deltas 0 gives x = 2*1050+180 = 2280 and y = 6600-1050 =
			' 5550; i=3 puts 7 in the third field. Rows go up the screen as y decreases.
			s = "Pos" & i.ToString & "=" & _
				CStr((Boutons(i).Col * 1050) + 180 + xDelta) & "," & _
				CStr(6600 + yDelta - (Boutons(i).Row * 1050)) & "," & _
				CStr(2 * i + 1) & ",0,0,0"

			myIniFileWriter.WriteLine(s)
		Next

		myIniFileWriter.WriteLine("")

		' Sources
		myIniFileWriter.WriteLine("[PROGRAM_SOURCES]")
		' Source Pos keys start at 0, while student keys start at 1.
		myIniFileWriter.WriteLine("Items=" & src.ToString)

		' Sources are written in this fixed order no matter the order of the check boxes, and iPos
		' only advances for checked ones, so the keys stay consecutive.
		If chkMSU.Checked Then
			s = "Pos" & iPos.ToString & "=0,0," & txtMSU.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkMediaFile.Checked Then
			s = "Pos" & iPos.ToString & "=1,0," & txtMediaFile.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkAudioCD.Checked Then
			s = "Pos" & iPos.ToString & "=2,0," & txtAudioCD.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkTeacherPC.Checked Then
			s = "Pos" & iPos.ToString & "=12,0," & txtTeacherPC.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkExternalL.Checked Then
			s = "Pos" & iPos.ToString & "=8,62," & txtExternalL.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkExternalR.Checked Then
			s = "Pos" & iPos.ToString & "=8,63," & txtExternalR.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkStudent.Checked Then
			s = "Pos" & iPos.ToString & "=4,-1," & txtStudent.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkTeacher.Checked Then
			s = "Pos" & iPos.ToString & "=5,1," & txtTeacher.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If
		If chkNone.Checked Then
			s = "Pos" & iPos.ToString & "=6,-1," & txtNone.Text & ",&HC5"
			myIniFileWriter.WriteLine(s)
			iPos += 1
		End If

		' Mode, etc...
		myIniFileWriter.WriteLine("")
		myIniFileWriter.WriteLine("[MODE]")
		' Demo on writes Mode=0; off writes Mode=2.
		If btnDemo.BackColor = Color.Green Then
			myIniFileWriter.WriteLine("Mode=0")
		Else
			myIniFileWriter.WriteLine("Mode=2")
		End If
		myIniFileWriter.WriteLine("MaximumRecordTime=99")

		' Plein écran (Taille), 1ère Source, etc...
		myIniFileWriter.WriteLine("")
		myIniFileWriter.WriteLine("[SCREEN]")
		myIniFileWriter.WriteLine("Size=0")
		myIniFileWriter.WriteLine("Icon=1")

		' MSU, etc...
		myIniFileWriter.WriteLine("")
		' Only this first server section carries values; MSU2 to MSU4 are written with empty keys.
		myIniFileWriter.WriteLine("[MSU]")
		myIniFileWriter.WriteLine("Path=\\172.24.1.2\u02\audio")
		myIniFileWriter.WriteLine("Tcpip=172.24.1.2")
		myIniFileWriter.WriteLine("Port=3333")
		myIniFileWriter.WriteLine("SPath=")

		' MSU2, etc...
		myIniFileWriter.WriteLine("")
		myIniFileWriter.WriteLine("[MSU2]")
		myIniFileWriter.WriteLine("Path=")
		myIniFileWriter.WriteLine("Tcpip=")
		myIniFileWriter.WriteLine("Port=")
		myIniFileWriter.WriteLine("SPath=")

		' MSU3, etc...
		myIniFileWriter.WriteLine("")
		myIniFileWriter.WriteLine("[MSU3]")
		myIniFileWriter.WriteLine("Path=")
		myIniFileWriter.WriteLine("Tcpip=")
		myIniFileWriter.WriteLine("Port=")
		myIniFileWriter.WriteLine("SPath=")

		' MSU4
		myIniFileWriter.WriteLine("")
		myIniFileWriter.WriteLine("[MSU4]")
		myIniFileWriter.WriteLine("Path=")
		myIniFileWriter.WriteLine("Tcpip=")
		myIniFileWriter.WriteLine("Port=")
		myIniFileWriter.WriteLine("SPath=")

		' Sources Vidéo internes
		myIniFileWriter.WriteLine("")
		myIniFileWriter.WriteLine("[VIDEO_SOURCES]")
		' One fixed video source entry is always written.
		myIniFileWriter.WriteLine("Items=1")
		myIniFileWriter.WriteLine("Pos1=&HC5,No Video")
		myIniFileWriter.WriteLine("")

	Finally
		If myIniFileWriter IsNot Nothing Then
			myIniFileWriter.Close()
		End If
	End Try

	' Reached only when writing finished without an exception.
	MsgBox("Fichier " & sFile & " créé avec succès.", vbInformation, "Félicitations !")

End Sub

' Affichage ou non(s) des sources
Private Sub btnLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLayout.Click
	' Toggles between showing only pnlWhite and also revealing pnlBlue, which holds the seat grid.
	If Me.Height = pnlWhite.Height Then
		Me.Height = pnlWhite.Height + pnlBlue.Height
	Else
		Me.Height = pnlWhite.Height
	End If
End Sub

' Placement d'un élève
Private Sub btnStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
	Dim xPos As Integer

	' The first grid click drops any trackbar-based count and starts a clicked layout; nothing in
	' this form sets bNewMap back to True.
	If bNewMap Then
		bNewMap = False
		xStudent = 0
		trkStudents.Value = 0
	End If

	' Tag holds 10*row+col, so Tag 23 means Row 2, Col 3.
	xPos = CType(CType(sender, Button).Tag, Integer)

	' Only the most recently numbered seat can be removed, which keeps numbering contiguous;
	' clicking any other numbered seat does nothing.
	If Val(CType(sender, Button).Text) = xStudent And xStudent <> 0 Then
		Boutons(xStudent).Pos = 0
		CType(sender, Button).Text = ""
		CType(sender, Button).Image = Nothing
		xStudent -= 1
	ElseIf CType(sender, Button).Text = "" And xStudent < ciMaxStudents Then
		xStudent += 1
		Boutons(xStudent).Pos = xStudent
		Boutons(xStudent).Row = xPos \ 10
		Boutons(xStudent).Col = xPos Mod 10
		CType(sender, Button).Text = CStr(xStudent)
		CType(sender, Button).Image = btnStudent.Image
	End If

	' Keeps the trackbar and its label in step with the clicked count.
	trkStudents.Value = xStudent
	lblStudents.Text = CStr(trkStudents.Value)
End Sub

' Gestion de l'élément "TrackBar"
Private Sub trkStudents_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trkStudents.Scroll

	' Affichage du nombre d'élèves selectionné via la Souris
	lblStudents.Text = CStr(trkStudents.Value)

End Sub


' Centrage des icônes
Private Sub CenterButtons()

	' Initialisations
	xDelta = 0
	yDelta = 0

	' Finds the bounding box of all seat coordinates, then shifts it so its centre lands on (4905,
	' 3450). These are the midpoints of the full grid: x from 180 to 9630, y from 300 to 6600.
	If btnCenterLayout.BackColor <> Color.Maroon Then
		' Each extreme starts at a value the grid can reach or pass: xLeft at the largest x
		' (column 9) and yUp at the largest y (row 0).
		Dim xLeft As Integer = 9630
		Dim xRight As Integer = 0
		Dim yUp As Integer = 6600
		Dim yDown As Integer = 180
		Dim i As Integer

		For i = 1 To xStudent
			If ((Boutons(i).Col * 1050) + 180) < xLeft Then xLeft = ((Boutons(i).Col * 1050) + 180)
			If ((Boutons(i).Col * 1050) + 180) > xRight Then xRight = ((Boutons(i).Col * 1050) + 180)

			If (6600 - (Boutons(i).Row * 1050)) < yUp Then yUp = (6600 - (Boutons(i).Row * 1050))
			If (6600 - (Boutons(i).Row * 1050)) > yDown Then yDown = (6600 - (Boutons(i).Row * 1050))
		Next

		' Example: seats only in columns 0 and 1 of row 0 give xLeft=180 and xRight=1230, so
		' xDelta = 4905-705 = 4200 and yDelta = 3450-6600 = -3150. CInt rounds halves to even.
		xDelta = CInt(4905 - (xRight + xLeft) / 2)
		yDelta = CInt(3450 - (yDown + yUp) / 2)
	End If

End Sub


' Initialisations/Reset
Private Sub Initialisations()

	' Initialisations
	xStudent = 0

	' Définition des Boutons de l'interface utilisateur
	Dim iCol, iRow As Integer

	' 7 rows by 10 columns gives 70 buttons; row 0 sits at y=326 and row 6 at y=26, so rows stack
	' upward on screen.
	For iRow = 0 To 6
		For iCol = 0 To 9

			Dim b As New Button

			With b
				.FlatAppearance.BorderColor = Color.FromArgb(215, 227, 238)
				.FlatAppearance.BorderSize = 1
				.FlatAppearance.MouseOverBackColor = Color.Azure
				.FlatStyle = System.Windows.Forms.FlatStyle.Flat
				.Height = 50
				.Location = New Point(50 * iCol + 26, 326 - (iRow * 50))
				.Name = "btn" & iRow.ToString & iCol.ToString
				' Btnstudent_Click decodes this Tag into Row and Col.
				.Tag = 10 * iRow + iCol
				.Text = ""
				.TextAlign = ContentAlignment.BottomCenter
				.UseVisualStyleBackColor = True
				.Visible = True
				.Width = 50
				.ForeColor = Color.Black
			End With

			' The handler is attached here because the buttons exist only at run time.
			AddHandler b.Click, AddressOf Me.btnStudent_Click

			pnlBlue.Controls.Add(b)

		Next
	Next


	' Lecture/Affectation/Mise à Jour des paramètres utilisateurs
	Dim sFile As String = Path.Combine(Application.StartupPath, Application.ProductName & ".cfg")

	' With no .cfg file, the text boxes keep their designer values.
	If My.Computer.FileSystem.FileExists(sFile) Then
		' Création d'un "StreamReader" pour la lecture du fichier INI
		Dim sr As StreamReader = New StreamReader(sFile, True)

		Try
			' Lecture des Sources
			txtMSU.Text = sr.ReadLine
			' ReadLine returns Nothing past the end of a short file, which leaves the remaining
			' boxes empty.
			txtMediaFile.Text = sr.ReadLine
			txtAudioCD.Text = sr.ReadLine
			txtTeacherPC.Text = sr.ReadLine
			txtTeacher.Text = sr.ReadLine
			txtStudent.Text = sr.ReadLine
			txtNone.Text = sr.ReadLine
			txtExternalL.Text = sr.ReadLine
			txtExternalR.Text = sr.ReadLine

		Finally
			If sr IsNot Nothing Then
				sr.Close()
			End If
		End Try

	End If

End Sub
End Class
