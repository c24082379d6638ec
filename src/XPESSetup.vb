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
		Dim setupPath As String = AppDomain.CurrentDomain.BaseDirectory
		' Starts setup.exe from this program's base folder, not the working directory, and leaves
		' this form open.
		Process.Start(setupPath + "\setup.exe")
	End Sub

	''' <summary>
	''' The entry point runs the form on an STA message loop, and closing it with Cancel ends the
	''' program.
	''' </summary>
	<STAThread()> _
	Public Shared Sub Main()
		Application.Run(New XPESsetup)
	End Sub

End Class
