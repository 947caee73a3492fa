Public Class frmSplash
	''' <summary>
	''' This event handler hides the form when clicking entities belonging to pnlAbout
	''' </summary>
	''' <param name="sender">sender</param>
	''' <param name="e">e</param>
	Private Sub Control_Click(sender As Object, e As EventArgs) Handles lblVersion.Click, _
		lblApp.Click, _
		lblAbout.Click, _
		picSanako.Click, _
		picLogo.Click, _
		picZallevel.Click, _
		pnlAbout.Click
		
		Hide()
	End Sub

	Private Sub frmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		' Trims the borderless form from 504x317 to the panel's 500x310.
		Size = pnlBack.Size

	End Sub

	Private Sub lblStatus_TextChanged(sender As Object, e As EventArgs) Handles lblStatus.TextChanged
		' Forces an immediate repaint, so new status text shows without waiting for the message
		' loop.
		Refresh()
	End Sub
End Class
