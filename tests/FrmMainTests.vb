Public Class FrmMainTests
	Implements IDisposable

	Public Sub New()
		Dispose()
	End Sub

	' Closes the windows and removes the files that a test leaves.
	Public Sub Dispose() Implements IDisposable.Dispose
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

		Assert.Equal({&HFF, &HFE}, File.ReadAllBytes(LayoutFile).Take(2).Select(Function(b) CInt(b)))
		Dim layout = Section(lines, "[LAYOUT]")
		Assert.Equal("Items=15", layout(0))
		Assert.Equal(16, layout.Length)
		Assert.Equal("Pos15=4380,2925,31,0,0,0", layout(15))
		Assert.Equal({"Items=7", "Pos0=1,0,Fichier Multimédia,&HC5", "Pos1=2,0,CD Audio du PC,&HC5",
			"Pos2=12,0,PC Professeur,&HC5", "Pos3=8,63,Cassette Audio,&HC5", "Pos4=4,-1,Micro Elève,&HC5",
			"Pos5=5,1,Micro Professeur,&HC5", "Pos6=6,-1,Aucune,&HC5"}, Section(lines, "[PROGRAM_SOURCES]"))
		Assert.Equal({"[LAYOUT]", "[PROGRAM_SOURCES]", "[MODE]", "[SCREEN]", "[MSU]", "[MSU2]", "[MSU3]", "[MSU4]", "[VIDEO_SOURCES]"},
			lines.Where(Function(l) l.StartsWith("[")))

		' The automatic plan follows the slider from one generation to the next.
		Find(Of TrackBar)(main, "trkStudents").Value = 20
		layout = Section(Generate(main), "[LAYOUT]")
		Assert.Equal("Items=20", layout(0))
		Assert.Equal(21, layout.Length)
	End Sub

End Class
