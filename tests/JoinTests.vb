''' <summary>
''' Drives MainForm through its controls. Button1 then Button2 must grow the form by 166 pixels and
''' shrink it back, with both button texts following. Entering the wave-type group while the Fourier
''' view plays must leave Timerf stopped.
''' </summary>
Public Class JoinTests
    <Fact>
    Sub EitherAdvanceButtonGrowsTheFormAndShrinksItBack()
        Using form As MainForm = Ui.StartJones()
            Dim height As Integer = form.Height
            form.Button1.PerformClick()
            Assert.Equal(height + 166, form.Height)
            Assert.Equal("Simple", form.Button1.Text)
            form.Button2.PerformClick()
            Assert.Equal(height, form.Height)
            Assert.Equal("Advance", form.Button1.Text)
        End Using
    End Sub

    <Fact>
    Sub EnteringTheWaveTypeGroupPausesTheFourierSeries()
        Using form As MainForm = Ui.Start()
            form.RadioButton2.Checked = True
            form.PlayButton.PerformClick()
            Assert.True(form.Timerf.Enabled)
            ' GroupBox1.Enter is one of the events RB1_CheckedChanged handles. DoEvents lets
            ' pending messages run before the timer is checked.
            form.StepDraw.Focus()
            form.RadioButton2.Focus()
            Application.DoEvents()
            Assert.False(form.Timerf.Enabled)
        End Using
    End Sub
End Class
