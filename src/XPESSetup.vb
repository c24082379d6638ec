Imports System.IO

Public Class XPESsetup

	Public Sub New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		Me.Close()
	End Sub

	Private Sub btnTools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTools.Click
		' The working directory, not this program's own folder; the two differ when it is launched
		' from elsewhere.
		Dim setupPath As String = System.IO.Directory.GetCurrentDirectory.ToString()
		Process.Start(setupPath + "\setup.exe")
	End Sub

	<STAThread()> _
	Public Shared Sub Main()
		Application.Run(New XPESsetup)
	End Sub

End Class
