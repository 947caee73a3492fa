Namespace My

	' Start of the application framework: frmMain is the main window and frmSplash the splash
	' screen shown while it loads.
	Partial Friend Class MyApplication

		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.Assistant_de_Configuration_Sanako_Lab_100.frmMain
		End Sub

		Protected Overrides Sub OnCreateSplashScreen()
			Me.SplashScreen = Global.Assistant_de_Configuration_Sanako_Lab_100.frmSplash
		End Sub

	End Class

End Namespace
