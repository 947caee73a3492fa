''' <summary>
''' Tests that drive frmMain through the Lab module: Open installs a version and shows the form,
''' clicks go through menus and buttons, and the results are read back from the layout file or the
''' .cfg file. Message boxes and the splash are modal, so ClickThrough and WhileOpen close them
''' while the click is still running. The constructor and Dispose both close every open form and
''' delete both files, so no test sees what another left.
''' </summary>
Public Class FrmMainTests
	Implements IDisposable

	Public Sub New()
		Dispose()
	End Sub

	' Closes the windows and removes the files that a test leaves.
	Public Sub Dispose() Implements IDisposable.Dispose
		' ToArray takes a copy first, because disposing a form removes it from OpenForms while the
		' loop is running.
		For Each form In Application.OpenForms.Cast(Of Form)().ToArray()
			form.Dispose()
		Next
		File.Delete(LayoutFile)
		File.Delete(ConfigFile)
	End Sub

	<Fact>
	Public Sub Generer_writes_the_slider_plan_and_the_ticked_sources()
		Dim main = Open("10.2")
		Find(Of CheckBox)(main, "chkMSU").Checked = False
		Find(Of CheckBox)(main, "chkExternalR").Checked = True

		Assert.Equal("Félicitations !", ClickThrough(AddressOf MenuItem(main, "mnuFile", "mnuGenerate").PerformClick))
		Dim lines = File.ReadAllLines(LayoutFile)

		' FF FE is the UTF-16 little-endian byte order mark that Encoding.Unicode writes, so
		' version 10.2 chose Unicode.
		Assert.Equal({&HFF, &HFE}, File.ReadAllBytes(LayoutFile).Take(2).Select(Function(b) CInt(b)))
		Dim layout = Section(lines, "[LAYOUT]")
		Assert.Equal("Items=15", layout(0))
		Assert.Equal(16, layout.Length)
		' Seat 15 is at row 1, col 4. Centring over columns 0..9 gives xDelta 0, and rows 6600 and
		' 5550 give yDelta 3450-6075=-2625. So x is 4200+180=4380, y is 5550-2625=2925, and the
		' third field is 2*15+1=31.
		Assert.Equal("Pos15=4380,2925,31,0,0,0", layout(15))
		' Sources are numbered from Pos0 in the fixed write order, so unticking MSU moves Fichier
		' Multimédia to Pos0.
		Assert.Equal({"Items=7", "Pos0=1,0,Fichier Multimédia,&HC5", "Pos1=2,0,CD Audio du PC,&HC5",
			"Pos2=12,0,PC Professeur,&HC5", "Pos3=8,63,Cassette Audio,&HC5", "Pos4=4,-1,Micro Elève,&HC5",
			"Pos5=5,1,Micro Professeur,&HC5", "Pos6=6,-1,Aucune,&HC5"}, Section(lines, "[PROGRAM_SOURCES]"))
		Assert.Equal({"[LAYOUT]", "[PROGRAM_SOURCES]", "[MODE]", "[SCREEN]", "[MSU]", "[MSU2]", "[MSU3]", "[MSU4]", "[VIDEO_SOURCES]"},
			lines.Where(Function(l) l.StartsWith("[")))

		' The automatic plan follows the slider from one generation to the next.
		Find(Of TrackBar)(main, "trkStudents").Value = 20
		' No grid cell was clicked, so bNewMap is still True and the plan is rebuilt from the
		' slider.
		layout = Section(Generate(main), "[LAYOUT]")
		Assert.Equal("Items=20", layout(0))
		Assert.Equal(21, layout.Length)
	End Sub

	<Fact>
	Public Sub Generer_before_version_10_writes_ascii()
		Dim main = Open("9.5")

		Dim lines = Generate(main)

		' Index 2 is Pos1, because Items comes first. ASCII writes '?' for the é.
		Assert.Equal("Pos1=1,0,Fichier Multim?dia,&HC5", Section(lines, "[PROGRAM_SOURCES]")(2))
		Assert.Equal(CByte(AscW("[")), File.ReadAllBytes(LayoutFile)(0))
	End Sub

	<Fact>
	Public Sub Seats_placed_by_hand_are_written_at_their_cells()
		Dim main = Open()
		Dim cell = Function(name As String) Find(Of Button)(main, name)
		Dim slider = Find(Of TrackBar)(main, "trkStudents")
		Dim label = Find(Of Label)(main, "lblStudents")
		' This click turns centring off, so the seats keep their raw cell coordinates.
		Find(Of Button)(main, "btnCenterLayout").PerformClick()

		Find(Of Button)(main, "btnLayout").PerformClick()
		Assert.Equal(Find(Of Panel)(main, "pnlWhite").Height + Find(Of Panel)(main, "pnlBlue").Height, main.Height)

		For Each name In {"btn00", "btn47", "btn69"}
			cell(name).PerformClick()
		Next
		Assert.Equal({"1", "2", "3"}, {cell("btn00").Text, cell("btn47").Text, cell("btn69").Text})
		Assert.NotNull(cell("btn69").Image)

		' Only the highest seat comes off.
		cell("btn00").PerformClick()
		Assert.Equal("1", cell("btn00").Text)
		Assert.Equal(3, slider.Value)
		cell("btn69").PerformClick()
		Assert.Equal("", cell("btn69").Text)
		Assert.Null(cell("btn69").Image)
		Assert.Equal(2, slider.Value)
		Assert.Equal("2", label.Text)

		' btn47 is row 4, col 7: 7*1050+180=7530 and 6600-4*1050=2400.
		Assert.Equal({"Items=2", "Pos1=180,6600,3,0,0,0", "Pos2=7530,2400,5,0,0,0"}, Section(Generate(main), "[LAYOUT]"))
	End Sub

	<Fact>
	Public Sub Centring_and_demo_mode_switch_on_and_off()
		Dim main = Open()
		Find(Of TrackBar)(main, "trkStudents").Value = 3

		Dim lines = Generate(main)
		' Three seats in row 0 span 180..2280, so xDelta is 4905-1230=3675 and yDelta is
		' 3450-6600.
		Assert.Equal({"Items=3", "Pos1=3855,3450,3,0,0,0", "Pos2=4905,3450,5,0,0,0", "Pos3=5955,3450,7,0,0,0"}, Section(lines, "[LAYOUT]"))
		Assert.Equal("Mode=0", Section(lines, "[MODE]")(0))

		Find(Of Button)(main, "btnCenterLayout").PerformClick()
		Find(Of Button)(main, "btnDemo").PerformClick()
		lines = Generate(main)
		Assert.Equal({"Items=3", "Pos1=180,6600,3,0,0,0", "Pos2=1230,6600,5,0,0,0", "Pos3=2280,6600,7,0,0,0"}, Section(lines, "[LAYOUT]"))
		Assert.Equal("Mode=2", Section(lines, "[MODE]")(0))
	End Sub

	<Fact>
	Public Sub Exported_source_names_come_back_at_the_next_start()
		Dim main = Open()
		Find(Of TextBox)(main, "txtMSU").Text = "Serveur MU é"
		Find(Of TextBox)(main, "txtExternalR").Text = "Platine"

		' The export is UTF-16 and the reader detects the byte order mark, so the é comes back.
		Assert.Equal("Félicitations !", ClickThrough(AddressOf MenuItem(main, "mnuFile", "mnuExport").PerformClick))
		main.Dispose()

		Dim again = Open()
		Assert.Equal("Serveur MU é", Find(Of TextBox)(again, "txtMSU").Text)
		Assert.Equal("Platine", Find(Of TextBox)(again, "txtExternalR").Text)
		Assert.Equal("Aucune", Find(Of TextBox)(again, "txtNone").Text)
	End Sub

	<Fact>
	Public Sub About_shows_the_splash_over_the_main_window_until_clicked()
		Dim main = Open()
		Dim splash As Form = Nothing
		Dim modal = False
		Dim hidden = False

		WhileOpen(AddressOf MenuItem(main, "mnuAbout").PerformClick,
			Sub(box)
				splash = box
				modal = box.Modal AndAlso box.Visible AndAlso main.Visible
				' ClickOn calls the protected OnClick. If the splash stays visible it is closed
				' here, so the test cannot hang.
				ClickOn(box.Controls.Find("lblApp", True).Single())
				hidden = Not box.Visible
				If Not hidden Then box.Close()
			End Sub)

		Assert.IsType(Of frmSplash)(splash)
		Assert.True(modal)
		Assert.Equal(FormStartPosition.CenterParent, splash.StartPosition)
		Assert.True(hidden)
	End Sub

End Class
