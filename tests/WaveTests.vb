''' <summary>
''' Exercises the wave plots on a fresh form. Each wave-type option redraws the chart series on
''' StepDraw, PlayButton runs Timerw to advance time in NUD1, and the axis controls ND1 to ND3 and
''' CB3 change the plotted range. Dragging on the chart turns its 3D view, and most checks read
''' series points through Ui.Ys.
''' </summary>
Public Class WaveTests
    <Fact>
    Sub StartShowsTheMainWindowWithItsChart()
        Using form As MainForm = Ui.Start()
            Assert.Equal("Waves v1.5", form.Text)
            Assert.True(form.Chart1.Visible)
            ' A new form shows time 0 in the chart title.
            Assert.Equal("Time= 0", form.Chart1.Titles(0).Text)
        End Using
    End Sub

    <Fact>
    Sub EachWaveTypeDrawsItsCurve()
        Using form As MainForm = Ui.Start()
            ' Solitons at t = 0: pulse 1 peaks at Domain1, reversed pulse 2 dips to -Domain2.
            form.CB2.Checked = True
            form.TrackBar1.Value = 1
            ' One step with these settings draws 721 points in series 0 and moves NUD1 to 0.1.
            form.StepDraw.PerformClick()
            Assert.Equal(721, form.Chart1.Series(0).Points.Count)
            Assert.Equal(1, Ui.Ys(form, 0).Max(), 3)
            Assert.Equal(-1, Ui.Ys(form, 0).Min(), 3)
            Assert.Equal("0.1", form.NUD1.Text)
            ' Beats: the envelope 2*sin(...) is drawn as -y1 and +y1 around the carrier.
            form.RadioButton1.Checked = True
            form.StepDraw.PerformClick()
            ' Series 1 must equal series 2 negated point by point, and the carrier in series 0
            ' must never rise above the top of the envelope.
            Assert.Equal(Ui.Ys(form, 2).Select(Function(y) -y), Ui.Ys(form, 1))
            Assert.True(Ui.Ys(form, 0).Max() <= Ui.Ys(form, 2).Max())
            ' Wave packet: the amplitude falls from PI/alpha as time goes on.
            form.Rb2.Checked = True
            form.NUD1.Value = 0
            form.StepDraw.PerformClick()
            Assert.Equal(Math.PI, Ui.Ys(form, 2).Max(), 3)
            ' The envelope's point count at this time is kept so it can be compared with a later,
            ' wider packet.
            Dim envelope As Integer = form.Chart1.Series(2).Points.Count
            form.StepDraw.PerformClick()
            Assert.True(Ui.Ys(form, 2).Max() < Math.PI)
            ' It spreads out as it falls.
            form.NUD1.Value = 2
            form.StepDraw.PerformClick()
            Assert.True(form.Chart1.Series(2).Points.Count > envelope)
            ' Fourier series: one odd harmonic is 4/PI*sin x; each step adds a term.
            form.RadioButton2.Checked = True
            ' Choosing the Fourier option clears series 0 before any step is taken.
            Assert.Empty(form.Chart1.Series(0).Points)
            form.StepDraw.PerformClick()
            ' With one term, the peak of series 3 is 4/PI, about 1.273, and nudf shows 1.
            Assert.Equal(4 / Math.PI, Ui.Ys(form, 3).Max(), 3)
            Assert.Equal(1, form.nudf.Value)
        End Using
    End Sub

    <Fact>
    Sub PlayAnimatesAndPauses()
        Using form As MainForm = Ui.Start()
            form.PlayButton.PerformClick()
            Assert.True(form.Timerw.Enabled)
            Dim started As Date = Now
            ' DoEvents lets the ticks of Timerw run, and the loop stops once NUD1 reaches 0.3 or
            ' after ten seconds, so a stalled timer fails the next check instead of hanging.
            Do While form.NUD1.Value < 0.3D And Now < started.AddSeconds(10)
                Application.DoEvents()
            Loop
            Assert.True(form.NUD1.Value >= 0.3D)
            form.PlayButton.PerformClick()
            Assert.False(form.Timerw.Enabled)
            Assert.NotNull(form.PlayButton.Image)
        End Using
    End Sub

    <Fact>
    Sub AxisAreaSetsThePlottedRange()
        Using form As MainForm = Ui.Start()
            form.ND2.Value = 5
            form.ND3.Value = -4
            ' Setting ND2 to 5 and ND3 to -4 redraws series 4 with a point at x 4.7 and one at y
            ' -4.01.
            Assert.Contains(form.Chart1.Series(4).Points, Function(p) Math.Abs(p.X - 4.7) < 0.001)
            Assert.Contains(form.Chart1.Series(4).Points, Function(p) Math.Abs(p.Y + 4.01) < 0.001)
            ' Checking CB3 forces ND2 to 3, disables ND1 and moves that low point to y -2.51.
            form.CB3.Checked = True
            Assert.Equal(3, form.ND2.Value)
            Assert.False(form.ND1.Enabled)
            Assert.Contains(form.Chart1.Series(4).Points, Function(p) Math.Abs(p.Y + 2.51) < 0.001)
        End Using
    End Sub

    <Fact>
    Sub DragTurnsTheThreeDimensionalView()
        Using form As MainForm = Ui.Start()
            form.RadioButton4.Checked = True
            Dim style = form.Chart1.ChartAreas("ChartArea1").Area3DStyle
            Assert.True(style.Enable3D)
            ' The mouse events are raised through reflection because no real pointer moves. A left
            ' drag of 100 pixels up and to the left from (200, 200) sets both angles to 38.
            Ui.Raise(form.Chart1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 200, 200, 0))
            Ui.Raise(form.Chart1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 100, 100, 0))
            Assert.Equal(38, style.Inclination)
            Assert.Equal(38, style.Rotation)
            ' A drag past the limits leaves the last angle in place.
            Ui.Raise(form.Chart1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 100, -2000, 0))
            Assert.Equal(38, style.Inclination)
            ' Switching to RadioButton3 turns the 3D view back off on the same style object.
            form.RadioButton3.Checked = True
            Assert.False(style.Enable3D)
        End Using
    End Sub
End Class
