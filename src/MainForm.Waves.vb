' Animates wave plots on Chart1 and controls the form that hosts them. Each Timerw tick redraws
' the current wave at the time in NUD1 and then advances NUD1 by 0.1. Wave type 1 is a pair of
' Gaussian pulses, 2 is a beat, and 3 is a spreading wave packet. Each Timerf tick draws a Fourier
' partial sum and adds one term through nudf. The radio-button handler sets waveType, which picks
' the branch in both ticks, and showWaveType switches the visible controls. State is shared
' through fields such as waveType, pulse2Sign, playState, pressState, fourierShown, spread and
' sum.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.IO.File
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Image
Imports System.Drawing.Point
Imports System.ComponentModel.Design
Imports System.Threading.Thread
Imports System.Windows.Forms.DataVisualization.Charting.Axis
Imports System.Windows.Forms.DataVisualization.Charting.Chart
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Form Operation"
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Series 0 holds the wave, series 1 and 2 the lower and upper envelopes, series 3 the
        ' Fourier curve, and series 4 the four points placed by ND1_ValueChanged.
        Chart1.Series(4).Color = Color.White
        Chart1.Series(0).Color = Color.BlueViolet
        Chart1.Series(1).Color = Color.Red
        Chart1.Series(2).Color = Color.Red
        Matters.ForeColor = Color.DimGray
        Lights.ForeColor = Color.DimGray
        pulse2Sign = 1
        waveType = 1
        playState = 1
        pressState = 1
        editState = 1
        raise_Err = 0
        ' Shifts the form 30 pixels up from its designer position.
        Me.Location = New Point(Me.Location.X, Me.Location.Y - 30)
        precision = 2
        lightNumber = 6
        Try
            ' The first line of Lights.datW is lightNumber. Every later line is one entry in the Lights
            ' list.
            FileOpen(1, "Lights.datW", OpenMode.Input)
            Try
                ' Val gives 0 for text that is not numeric. Because the inner Try swallows read
                ' errors, any entries added before a failure stay in the list.
                lightNumber = Val(LineInput(1))
                Do Until EOF(1)
                    Lights.Items.Add(LineInput(1))
                Loop
            Catch ex As Exception
            End Try
        Catch ex As Exception
            ' If the file cannot be opened, it is created with "6" as its first line, which
            ' matches lightNumber's default. FileClose(1) then closes whichever handle was opened.
            FileOpen(1, "Lights.datW", OpenMode.Append)
            PrintLine(1, "6")
        End Try
        FileClose(1)
    End Sub
#End Region
#Region "Chart Operation"
    ''' <summary>
    ''' Runs one frame by calling the matching tick handler directly, whether or not its timer is
    ''' running.
    ''' </summary>
    Private Sub StepDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StepDraw.Click
        If waveType = 4 Then
            Timerf_Tick(StepDraw, System.EventArgs.Empty)
        Else
            Timerw_Tick(StepDraw, System.EventArgs.Empty)
        End If
    End Sub
    Private Sub Timerw_Tick(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Timerw.Tick
        Chart1.Series(0).Points.Clear()
        Chart1.Series(1).Points.Clear()
        Chart1.Series(2).Points.Clear()
        Dim t As Double = NUD1.Value
        ' Reaching t = NUD1.Maximum while Timerw runs calls Playbutton_Click once. A manual step there
        ' does not, because the timer is off.
        If t = NUD1.Maximum And Timerw.Enabled Then
            Playbutton_Click(Timerw, System.EventArgs.Empty)
        End If
        Chart1.Titles(0).Text = "Time= " & t
        Dim dl, dA As Double
        Select Case waveType
            Case 1
                ' The step is the sampling interval in degrees, so -360..360 with a step of 2
                ' plots 361 points across x = -2π..2π.
                For w As Integer = -360 To 360 Step TrackBar1.Value
                    dl = w * PI / 180.0
                    ' Two Gaussians of width NUD2. Pulse 1 is centred at w = 5 + t·Speed1 and
                    ' moves right. Pulse 2 is centred at w = 45 − t·speed2 and moves left, with
                    ' pulse2Sign setting its polarity. At t = 0 the peaks sit at 5° and 45°.
                    dA = (Domain1.Value * E ^ (-(w - t * Speed1.Value - 5) ^ 2 / NUD2.Value)) + ((pulse2Sign * Domain2.Value) * E ^ (-(w + t * speed2.Value - 45) ^ 2 / NUD2.Value))
                    Chart1.Series(0).Points.AddXY(dl, dA)
                Next w
            Case 2
                Dim w0, k0, beat_w, beat_k, y1, y2 As Double
                k0 = kn.Value
                w0 = wn.Value
                beat_k = dkn.Value
                beat_w = dwn.Value
                For i As Integer = -360 To 360 Step TrackBar1.Value
                    dl = i * PI / 180.0
                    ' y1 is the slow envelope from half the frequency and wavenumber differences.
                    ' Series 1 and 2 draw −y1 and y1 so the carrier in series 0 stays inside them.
                    y1 = 2 * Sin(beat_w * t / 2 - dl * beat_k / 2)
                    y2 = y1 * Cos(k0 * dl - w0 * t)
                    Chart1.Series(0).Points.AddXY(dl, y2)
                    Chart1.Series(1).Points.AddXY(dl, -1 * y1)
                    Chart1.Series(2).Points.AddXY(dl, y1)
                Next
            Case 3
                Dim delta_k, delta_w, group_k, group_w, k0, w0, Domain As Double
                delta_k = beta.Value
                delta_w = alpha.Value
                k0 = k.Value
                w0 = w.Value
                group_k = dk.Value
                group_w = dw.Value
                For i As Integer = -360 To 360 Step TrackBar1.Value
                    dl = i * PI / 180.0
                    ' spread grows with t squared, so the amplitude PI*Sqrt(1/spread) falls over time
                    ' while the exponent, divided by spread, widens the packet. At t = 0 the
                    ' amplitude is PI/|alpha|.
                    spread = delta_w ^ 2 + delta_k ^ 2 * t ^ 2
                    ' The envelope peak is where dl = group_w/group_k·t, so the packet moves at
                    ' group_w/group_k. For example, dw = 2 and dk = 1 put the centre at dl = 2
                    ' after t = 1.
                    Domain = PI * Sqrt(1 / spread) * E ^ (delta_w * (dl - group_w / group_k * t) ^ 2 / (-2 * spread))
                    dA = Domain * Cos(k0 * dl - w0 * t)
                    Chart1.Series(0).Points.AddXY(dl, dA)
                    ' The envelope lines are plotted only where |Domain| exceeds 0.01, which
                    ' leaves the flat tails without envelope points.
                    If Domain > 0.01 Or Domain < -0.01 Then
                        Chart1.Series(1).Points.AddXY(dl, -1 * Domain)
                        Chart1.Series(2).Points.AddXY(dl, Domain)
                    End If
                Next
        End Select
        ' Moves the time on by 0.1 for the next tick. NUD1 stays at its Maximum once it gets
        ' there.
        If NUD1.Value < NUD1.Maximum Then NUD1.Value += 0.1
    End Sub
#End Region
#Region "Geometry Operation"
    Private Sub CB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB2.CheckedChanged
        ' pulse2Sign starts at 1, so each toggle flips the sign of pulse 2 and inverts it.
        pulse2Sign = -1 * pulse2Sign
    End Sub
    ''' <summary>
    ''' Handles both buttons but reads only Button2's text. "Advance" means the panel is collapsing
    ''' (sign −1): the form moves down 55 pixels, Button2 moves up 166 and the height shrinks by
    ''' 166. "Simple" reverses each of these.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click, Button1.Click
        Dim startHeight As Integer = Me.Size.Height
        Dim sign As Integer
        If Button2.Text = "Simple" Then
            Button2.Text = "Advance"
            sign = -1
        Else
            Button2.Text = "Simple"
            sign = 1
        End If
        Dim y, yb As Integer
        Me.DesktopLocation = New Point(Me.DesktopLocation.X, Me.DesktopLocation.Y - sign * 55)
        yb = Button2.Location.Y + sign * 166
        Button2.Location = New Point(Button2.Location.X, yb)
        ' The button and panel are hidden while the height animates and shown again afterwards.
        Button2.Visible = False
        Panel2.Visible = False
        ' Height changes 2 pixels at a time until it differs from the start by exactly 166, which
        ' is 83 steps. A form that cannot take the next height (maximized, or at its size limit)
        ' stops where it is.
        Do Until Math.Abs(y - startHeight) = 166
            y = Me.Size.Height + sign * 2
            Me.Size = New Size(Me.Size.Width, y)
            If Me.Size.Height <> y Then Exit Do
        Loop
        Panel2.Visible = True
        Button2.Visible = True
        ' Button1 mirrors Button2's caption so both show the same mode.
        Button1.Text = Button2.Text
    End Sub
#End Region
#Region "Math Operation"
    Private Sub CB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB3.CheckedChanged
        ' Checking CB3 sets the bounds to ±3 and ±2.5 and locks them. Each assignment raises
        ' ND1_ValueChanged, which redraws series 4.
        If CB3.Checked Then
            ND1.Value = -3
            ND2.Value = 3
            ND3.Value = -2.5
            ND4.Value = 2.5
            ND2.Enabled = False
            ND4.Enabled = False
            ND1.Enabled = False
            ND3.Enabled = False
        Else
            ND2.Enabled = True
            ND4.Enabled = True
            ND1.Enabled = True
            ND3.Enabled = True
        End If
    End Sub
#End Region
    ''' <summary>
    ''' GroupBox1.Enter matches none of the branches, so it only reapplies showWaveType for the
    ''' current waveType.
    ''' </summary>
    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged, RadioButton1.CheckedChanged, Rb2.CheckedChanged, RadioButton2.CheckedChanged, GroupBox1.Enter
        If sender.Equals(RB1) Then
            ' Each wave type gets its own sampling step: 1° for pulses, 3° for beats, 2° for
            ' packets. The Fourier branch leaves TrackBar1 alone because Timerf always samples
            ' every degree.
            TabControl1.SelectedIndex = 0 : waveType = 1 : TrackBar1.Value = 1
        ElseIf sender.Equals(RadioButton1) Then
            TabControl1.SelectedIndex = 1 : waveType = 2 : TrackBar1.Value = 3
        ElseIf sender.Equals(Rb2) Then
            TabControl1.SelectedIndex = 2 : waveType = 3 : TrackBar1.Value = 2
        ElseIf sender.Equals(RadioButton2) Then
            TabControl1.SelectedIndex = 3 : waveType = 4
        End If
        showWaveType()
    End Sub
    ''' <summary>
    ''' Builds four points from the bounds: two carry the ND2 and ND1 x-values at y = 1.2, and two
    ''' carry the ND4 and ND3 y-values at x = −0.5. With CB3's values the points are (2.7, 1.2),
    ''' (−0.5, 2.2), (−3.01, 1.2) and (−0.5, −2.51).
    ''' </summary>
    Private Sub ND1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ND1.ValueChanged, ND2.ValueChanged, ND3.ValueChanged, ND4.ValueChanged
        Chart1.Series(4).Points.Clear()
        Chart1.Series(4).Points.AddXY(ND2.Value - 0.3, 1.2)
        Chart1.Series(4).Points.AddXY(-0.5, ND4.Value - 0.3)
        Chart1.Series(4).Points.AddXY(ND1.Value - 0.01, 1.2)
        Chart1.Series(4).Points.AddXY(-0.5, ND3.Value - 0.01)
    End Sub
    ''' <summary>
    ''' Clears the series of the mode being left and swaps between the time controls (NUD1, title 0)
    ''' and the term controls (nudf, title 1).
    ''' </summary>
    Private Sub showWaveType()
        Select Case waveType
            Case 1, 2, 3
                Chart1.Series(3).Points.Clear()
                NUD1.Visible = True
                Label8.Visible = True
                Chart1.Titles(0).Visible = True
                Chart1.Titles(1).Visible = False
                nudf.Visible = False
                lf.Visible = False
                ' fourierShown records that the Fourier view was shown, so Timerw is stopped only on the
                ' first switch back.
                If fourierShown = 1 Then Timerw.Enabled = False : fourierShown = 0
            Case 4
                Chart1.Series(0).Points.Clear()
                Chart1.Series(1).Points.Clear()
                Chart1.Series(2).Points.Clear()
                NUD1.Visible = False
                Label8.Visible = False
                Chart1.Titles(0).Visible = False
                Chart1.Titles(1).Visible = True
                nudf.Visible = True
                lf.Visible = True
                fourierShown = 1
                ' A negative playState calls Playbutton_Click and flips the sign of pressState.
                If playState < 0 Then Playbutton_Click(GroupBox1, System.EventArgs.Empty) : pressState *= -1
        End Select
    End Sub
    ''' <summary>
    ''' h is read once, so the title shows the term count in use before nudf is incremented for the
    ''' next tick.
    ''' </summary>
    Private Sub Timerf_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerf.Tick
        Chart1.Series(3).Points.Clear()
        Dim x1, ys As Double
        Dim dl_y As Integer
        Dim h As Double
        Dim t, j As Double
        h = nudf.Value
        Chart1.Titles(1).Text = "Number of terms= " & h
        If rf1.Checked Then
            ' Plots 721 points from −2π to 2π. The inner loop runs t = 0..h inclusive, which is h
            ' + 1 odd harmonics. With h = 0 the curve is 4/π·sin x.
            For dl_y = -360 To 360 Step 1
                x1 = dl_y * PI / 180.0
                For t = 0 To h Step 1
                    sum += (1 / (2 * t + 1)) * Sin((2 * t + 1) * x1)
                Next
                ys = sum * 4.0 / PI
                Chart1.Series(3).Points.AddXY(x1, ys)
                ' sum is not local, so it must go back to 0 after every x. Otherwise the next point
                ' would start from the previous sum.
                sum = 0
            Next
        ElseIf rf2.Checked Then
            For dl_y = -360 To 360 Step 1
                x1 = dl_y * PI / 180.0
                ' Sums h + 1 harmonics with alternating signs. For h = 0 the term is (−1)·sin x,
                ' and scaling by −6/π gives 6/π·sin x.
                For j = 0 To h Step 1
                    sum += ((-1) ^ (j + 1) / (j + 1)) * Sin((j + 1) * x1)
                Next
                ys = -6 / PI * sum
                Chart1.Series(3).Points.AddXY(x1, ys)
                sum = 0
            Next
        End If
        ' Adds one term per tick until nudf.Maximum, after which each tick redraws the same curve.
        If h < nudf.Maximum Then
            nudf.Value = h + 1
        End If
    End Sub
#Region "Mouse Operation"
    Private Sub NUD1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUD1.ValueChanged
        ' A negative time is shown as white text on dark red.
        If NUD1.Value < 0 Then
            NUD1.BackColor = Color.DarkRed : NUD1.ForeColor = Color.White
        Else
            NUD1.ForeColor = Color.Black : NUD1.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' A double-click switches the form between maximized and normal.
    ''' </summary>
    Private Sub Chart1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chart1.DoubleClick
        If Me.WindowState = System.Windows.Forms.FormWindowState.Maximized Then
            Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Else
            Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        End If
    End Sub
    Private Sub Chart1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseDown
        ' Sets the cursor from RadioButton3 when the mouse is pressed. On release the cursor
        ' becomes a cross, or stays the default when RadioButton3 is checked.
        If RadioButton3.Checked Then
            Chart1.Cursor = Cursors.Default
        Else
            Chart1.Cursor = Cursors.Hand
        End If
        ' Stores the press position and the chart area's current 3D rotation and inclination in
        ' fields.
        px = e.X
        py = e.Y
        d_r = Chart1.ChartAreas("ChartArea1").Area3DStyle.Rotation
        d_i = Chart1.ChartAreas("ChartArea1").Area3DStyle.Inclination
    End Sub
    Private Sub Chart1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseUp
        If RadioButton3.Checked Then
            Chart1.Cursor = Cursors.Default
        Else
            Chart1.Cursor = Cursors.Cross
        End If
    End Sub
#End Region
End Class
