Imports System.Reflection
Imports Microsoft.Win32

' Arranges this machine as the lab software's set-up does, through the stand-in in stubs/, and
' drives frmMain as a user would.
Module Lab

	ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "lab-tests-" & Diagnostics.Process.GetCurrentProcess().Id)
	ReadOnly Documents As String = Path.Combine(Root, "documents")
	Public ReadOnly LayoutFile As String = Path.Combine(Documents, "Sanako", "Lab100", "lab100.ecf")
	' Mono names the program's .cfg after the product of the assembly that asks, here the program.
	Public ReadOnly ConfigFile As String = Path.Combine(Application.StartupPath,
		GetType(frmMain).Assembly.GetCustomAttribute(Of AssemblyProductAttribute)().Product & ".cfg")

	' Installs this version with the stand-in, then creates and shows frmMain as the program does.
	Function Open(Optional version As String = "10.2") As frmMain
		Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Root, "registry"))
		Dim folder = AppDomain.CurrentDomain.BaseDirectory
		Do Until Directory.Exists(Path.Combine(folder, "stubs"))
			folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
		Loop
		Dim start As New Diagnostics.ProcessStartInfo("bash", String.Format("""{0}"" {1} ""{2}""", Path.Combine(folder, "stubs", "install-lab.sh"), version, Documents))
		start.UseShellExecute = False
		Using setup = Diagnostics.Process.Start(start)
			setup.WaitForExit()
			Assert.Equal(0, setup.ExitCode)
		End Using
		' Mono's registry keeps a key's values from its first read for the life of the process, so
		' the version is written through it as well.
		Registry.SetValue("HKEY_LOCAL_MACHINE\Software\WOW6432Node\Sanako\Lab\Lab100\Settings", "InstallVersion", version)
		Dim form As New frmMain()
		form.Show()
		Return form
	End Function

	Function Find(Of T As Control)(form As Form, name As String) As T
		Return CType(form.Controls.Find(name, True).Single(), T)
	End Function

	Function MenuItem(form As Form, ParamArray path As String()) As ToolStripMenuItem
		Dim items = Find(Of MenuStrip)(form, "mnuMain").Items
		Dim item As ToolStripMenuItem = Nothing
		For Each name In path
			item = CType(items(name), ToolStripMenuItem)
			items = item.DropDownItems
		Next
		Return item
	End Function

	' Clicks a control whose handler takes no click of its own, such as a label.
	Sub ClickOn(control As Control)
		GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
	End Sub

	' Runs a click that opens a modal form and hands that form to whenOpen while it is open.
	Sub WhileOpen(click As Action, whenOpen As Action(Of Form))
		Using timer As New Timer()
			timer.Interval = 50
			AddHandler timer.Tick,
				Sub()
					Dim box = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
					If box IsNot Nothing Then
						timer.Stop()
						whenOpen(box)
					End If
				End Sub
			timer.Start()
			click()
		End Using
	End Sub

	' Runs a click whose handler ends in a message box, closes the box and returns its caption.
	Function ClickThrough(click As Action) As String
		Dim caption As String = Nothing
		WhileOpen(click, Sub(box)
							 caption = box.Text
							 box.Close()
						 End Sub)
		Return caption
	End Function

	Function Generate(form As Form) As String()
		Assert.Equal("Félicitations !", ClickThrough(AddressOf Find(Of Button)(form, "btnGenerate").PerformClick))
		Return File.ReadAllLines(LayoutFile)
	End Function

	' The lines of one section of the layout file, its header left out.
	Function Section(lines As String(), header As String) As String()
		Return lines.SkipWhile(Function(l) l <> header).Skip(1).TakeWhile(Function(l) l <> "").ToArray()
	End Function

End Module
