''' <summary>
''' Tests that the XPESsetup form shows its title, license text, images and icon, is disposed after
''' btnCancel is clicked, and that clicking btnTools from an empty temporary working folder leads to
''' a setup.log there containing "setup.exe started".
''' </summary>
Public Class XPESSetupTests

	<Fact()> _
	Public Sub StartShowsTheWindowWithItsResources()
		Dim form As New XPESsetup
		form.Show()
		' Pending window messages are processed before any property is read.
		Application.DoEvents()
		Assert.Equal("XPES Setup", form.Text)
		Assert.StartsWith("END-USER LICENSE AGREEMENT", form.Controls("RTB1").Text)
		Assert.Equal(New System.Drawing.Size(232, 24), CType(form.Controls("PictureBox1"), PictureBox).Image.Size)
		Assert.NotNull(CType(form.Controls("btnTools"), Button).Image)
		Assert.NotNull(form.Icon)
		form.Close()
	End Sub

	<Fact()> _
	Public Sub DoneClosesTheWindow()
		Dim form As New XPESsetup
		form.Show()
		CType(form.Controls("btnCancel"), Button).PerformClick()
		Application.DoEvents()
		Assert.True(form.IsDisposed)
	End Sub

	<Fact()> _
	Public Sub InstallToolsStartsTheSetupBesideTheProgram()
		Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
		Directory.CreateDirectory(folder)
		Dim before As String = Directory.GetCurrentDirectory()
		' An empty random folder keeps an old setup.log from passing the test; the Finally
		' restores the directory for later tests.
		Directory.SetCurrentDirectory(folder)
		Try
			Dim form As New XPESsetup
			form.Show()
			CType(form.Controls("btnTools"), Button).PerformClick()
			Dim log As String = Path.Combine(folder, "setup.log")
			Dim waited As Integer = 0
			' The log may appear only after the click returns, so this polls every 100 ms for up
			' to 5000 ms; if it never appears, ReadAllText throws and the test fails.
			While Not File.Exists(log) AndAlso waited < 5000
				System.Threading.Thread.Sleep(100)
				waited += 100
			End While
			Assert.Contains("setup.exe started", File.ReadAllText(log))
			form.Close()
		Finally
			Directory.SetCurrentDirectory(before)
		End Try
	End Sub

End Class
