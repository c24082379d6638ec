Public Class XPESSetupTests

	<Fact()> _
	Public Sub StartShowsTheWindowWithItsResources()
		Dim form As New XPESsetup
		form.Show()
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

End Class
