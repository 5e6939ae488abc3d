<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmDistance as the program does: the form is shown so that Load fills the table and
''' the lists, places are picked by list position, and the buttons are clicked.
''' </summary>
Public Class FormTests

	Private Shared Function ShownForm() As StarDistance.frmDistance
		Dim form As New StarDistance.frmDistance
		form.Show()
		Return form
	End Function

	<Fact>
	Public Sub StartFillsBothListsInTableOrder()
		Dim form = ShownForm()
		Assert.Equal(372, form.From.Items.Count)
		Assert.Equal(form.From.Items.Cast(Of String)(), form.Target.Items.Cast(Of String)())
		Assert.Equal("12 Bootis", form.From.Items(0))
		Assert.Equal("Sol", form.From.Items(309))
		Assert.Equal("Ziellata", form.From.Items(371))
		form.Close()
	End Sub

	<Fact>
	Public Sub ComputeShowsRoundedDistanceBetweenPickedPlaces()
		Dim form = ShownForm()
		form.From.SelectedIndex = 309
		form.Target.SelectedIndex = 25
		form.cmdCompute.PerformClick()
		Assert.Equal("Distance from Sol to Alpha Centauri A is  4.396 light years", form.lblOutput.Text)
		form.Close()
	End Sub

	<Fact>
	Public Sub ComputeWithAListUnpickedShowsNoDistance()
		Dim form = ShownForm()
		form.From.SelectedIndex = 0
		form.cmdCompute.PerformClick()
		Assert.Equal("", form.lblOutput.Text)
		form.From.SelectedIndex = -1
		form.Target.SelectedIndex = 0
		form.cmdCompute.PerformClick()
		Assert.Equal("", form.lblOutput.Text)
		form.Close()
	End Sub

	<Fact>
	Public Sub DoneClosesTheWindow()
		Dim form = ShownForm()
		form.cmdExit.PerformClick()
		Assert.True(form.IsDisposed)
	End Sub

End Class
