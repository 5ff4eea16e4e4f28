' All form tests stay in this one class: Mono's Windows Forms crashes when two classes create forms in parallel.
' No test may reach a MsgBox (every error path of Compute opens one and waits for OK).
Public Class FormTests

	' Shows the real form with W1 planned: banner 1, start 6, duration 4.
	Private Function FormWithW1Planned() As Project1.frmScoreboard
		Dim form As New Project1.frmScoreboard()
		form.Show()
		form.W1.Checked = True : form.B1.SelectedItem = "1" : form.St1.Text = "6" : form.D1.Text = "4"
		Return form
	End Function

	<Fact>
	Public Sub Compute_OneSite_ShowsClicksAndCostBesideTheirLabels()
		Using form = FormWithW1Planned()
			form.btnComp.PerformClick()
			Assert.Equal("60", form.lblUserClicks.Text)
			Assert.Equal("27900", form.lblAdCost.Text)
		End Using
	End Sub

	<Fact>
	Public Sub Compute_TwoSitesAcrossBandEdges_AddsEachBandAtItsRate()
		Using form = FormWithW1Planned()
			form.W3.Checked = True : form.B3.SelectedItem = "6" : form.St3.Text = "14" : form.D3.Text = "6"
			form.btnComp.PerformClick()
			Assert.Equal("108", form.lblUserClicks.Text)
			Assert.Equal("78500", form.lblAdCost.Text)
		End Using
	End Sub

	<Fact>
	Public Sub Reset_ClearsResultsAndInputs_SoComputeGivesZero()
		Using form = FormWithW1Planned()
			form.btnComp.PerformClick()
			form.btnReset.PerformClick()
			Assert.Equal("", form.lblUserClicks.Text)
			Assert.Equal("", form.lblAdCost.Text)
			Assert.False(form.W1.Checked)
			Assert.Equal(-1, form.B1.SelectedIndex)
			Assert.Equal("", form.St1.Text)
			Assert.Equal("", form.D1.Text)
			form.btnComp.PerformClick()
			Assert.Equal("0", form.lblUserClicks.Text)
			Assert.Equal("0", form.lblAdCost.Text)
		End Using
	End Sub
End Class
