' Handles the form's events for two tools: a chart whose 3D view is turned by dragging and whose
' animation timers are started and paused, and a calculator for 2x2 complex matrices applied to a
' two-entry input vector. Matrix elements are built from option controls into text rows of
' ListBox1, and the list buttons reorder, edit, delete, save and load those rows. Calculate_Click
' parses every row with stToCmplRX, multiplies the rows in list order, applies the product to the
' input, and finds its eigenvalues and eigenvectors. Results are kept as Complex values in control
' Tags, so showResults can show them again at a new precision. Shared state includes fields whose
' sign is flipped on each press (playState, pressState, editState) and LabelMatter's first
' character, which decides which option handlers may write in1..in4.
Imports System.Math
Imports System.Timers
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Color
Imports System.IO
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Chart Rotating"

    ''' <summary>
    ''' Each angle is the base value in d_i or d_r plus the drag distance from px, py at 0.08
    ''' degrees per pixel. For example, a drag of 100 pixels upward adds 8 degrees of inclination.
    ''' </summary>
    Private Sub Chart1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chart1.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Inclination stays strictly between -90 and 90. A move that would pass a bound leaves
            ' that angle where it was.
            If d_i + (py - e.Y) * 0.08 > -90 And d_i + (py - e.Y) * 0.08 < 90 Then
                Chart1.ChartAreas("ChartArea1").Area3DStyle.Inclination = d_i + (py - e.Y) * 0.08
            End If
            ' Rotation stays strictly between -180 and 180, checked the same way.
            If d_r + (px - e.X) * 0.08 > -180 And d_r + (px - e.X) * 0.08 < 180 Then
                Chart1.ChartAreas("ChartArea1").Area3DStyle.Rotation = d_r + (px - e.X) * 0.08
            End If
        End If
    End Sub
#End Region

#Region "Changed and Linked..."

    ''' <summary>
    ''' The branch is chosen by which button sent the event, not by its Checked state. The 3D style
    ''' and the cross cursor are switched together.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged, RadioButton3.CheckedChanged
        If sender.Equals(RadioButton3) Then
            Chart1.Series(4).Color = Color.White
            Chart1.Cursor = Cursors.Default
            Chart1.ChartAreas("ChartArea1").Area3DStyle.Enable3D = False
        ElseIf sender.Equals(RadioButton4) Then
            Chart1.Series(4).Color = Color.Gray
            Chart1.ChartAreas("ChartArea1").Area3DStyle.Enable3D = True
            Chart1.Cursor = Cursors.Cross
        End If
    End Sub

    ''' <summary>
    ''' Shows the squar control for rf1 and the Saw control for rf2, hiding the other.
    ''' </summary>
    Private Sub rf1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rf2.CheckedChanged, rf1.CheckedChanged
        If sender.Equals(rf1) Then
            Saw.Visible = False
            squar.Visible = True
        ElseIf sender.Equals(rf2) Then
            Saw.Visible = True
            squar.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Button1 and Button2 are hidden only while maximized. A minimized window falls into neither
    ''' branch and keeps their visibility as it was.
    ''' </summary>
    Private Sub MainForm_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        If WindowState = FormWindowState.Maximized Then
            Button2.Visible = False
            Button1.Visible = False
        ElseIf WindowState = FormWindowState.Normal Then
            Button2.Visible = True
            Button1.Visible = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Enter in NUD1 or nudf redraws through StepDraw_Click. Space from any of the four handled
    ''' controls toggles play the same way the play button does.
    ''' </summary>
    Private Sub NUD1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles nudf.KeyDown, NUD1.KeyDown, RadioButton1.KeyDown, Chart1.KeyDown
        If sender.Equals(NUD1) Then
            If e.KeyCode = Keys.Enter Then StepDraw_Click(NUD1, EventArgs.Empty)
        ElseIf sender.Equals(nudf) Then
            If e.KeyCode = Keys.Enter Then StepDraw_Click(nudf, EventArgs.Empty)
        End If
        If e.KeyCode = Keys.Space Then Playbutton_Click(NUD1, EventArgs.Empty)
    End Sub

    Private Sub tt_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tt_About.Click
        If Not AboutBox1.Visible Then AboutBox1.ShowDialog()
    End Sub

    Private Sub tt_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tt_Exit.Click
        Me.Close()
    End Sub

    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        Me.Activate()
    End Sub

    Private Sub Playbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayButton.Click
        ' playState must start as +1 or -1, since 0 never changes sign. A positive value means paused.
        ' waveType below 4 selects Timerw, otherwise Timerf.
        playState = playState * -1
        ' From the starting value -1, the first press makes playState +1, which shows image 0 and
        ' stops the active timer.
        If playState > 0 Then
            PlayButton.Image = ImageList1.Images(0)
            If waveType < 4 Then Timerw.Enabled = False Else Timerf.Enabled = False
        Else
            If waveType < 4 Then Timerw.Enabled = True Else Timerf.Enabled = True
            PlayButton.Image = ImageList1.Images(1)
        End If
    End Sub


    ''' <summary>
    ''' pressState flips on every press and picks image 2 or 3. The Click that follows a MouseDown
    ''' then sets image 0 or 1 in Playbutton_Click.
    ''' </summary>
    Private Sub PlayButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PlayButton.MouseDown
        pressState = pressState * -1
        If pressState < 0 Then PlayButton.Image = ImageList1.Images(2) Else PlayButton.Image = ImageList1.Images(3)
    End Sub

    Private Sub AddToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToList.Click
        Dim i As Integer
        Label_Empty.Visible = False
        ' The placeholder is the label text resetElement() sets, meaning no element is chosen yet.
        If LabelMatter.Text <> "(ماده)" Then
            ' NUDJZ1 copies of the same row are added. For example, 3 adds three identical rows,
            ' which Calculate_Click multiplies in as three elements in a row.
            For i = 1 To NUDJZ1.Value
                ' Row format is the label, the colon separator, then in1..in4 in row-major order
                ' joined by the comma separator. Calculate_Click, Change_Click and
                ' Lights_SelectedIndexChanged all split on these exact strings.
                ListBox1.Items.Add(LabelMatter.Text + "  ‎: ‏ ‎" + in1.Text + "‎,‏‎ " + in2.Text + "‎,‏‎ " + in3.Text + "‎,‏‎ " + in4.Text)
            Next
        Else
            MsgBox(".لطفاً یک ماده انتخاب کنید" _
                   , MsgBoxStyle.Information, "اطلاعات")
        End If
        ' The options and the entry boxes are cleared whether or not a row was added.
        enableOptions(-1)
        resetElement()
        listcount()
    End Sub

    Private Sub Matters_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Matters.TextChanged, Matters.DropDown, Lights.TextChanged, Lights.DropDown
        ' sender is late-bound, so ForeColor is looked up at run time. Black replaces the DimGray
        ' that resetElement and Change_Click use for prompt text.
        sender.ForeColor = Color.Black
    End Sub

    Private Sub Lights_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lights.Enter, Matters.Enter
        ' Opens the list as soon as the box gets focus.
        sender.DroppedDown = True
    End Sub

    Private Sub Lights_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lights.SelectedIndexChanged
        ' The three built-in lights come first; an added light holds its vector in its entry, in
        ' the form of a ListBox1 row.
        Select Case Lights.SelectedIndex
            Case 0
                pli1.Text = "1" : pli2.Text = "0"
            Case 1
                pli1.Text = "1" : pli2.Text = "i"
            Case 2
                pli1.Text = "2" : pli2.Text = "i"
            Case Is > 2
                ' The text after the colon separator is split on the comma separator. For example,
                ' an added row ending in "1, i" gives pli1 "1" and pli2 "i".
                Dim entries() As String = Split(Split(Lights.SelectedItem, "  ‎: ‏ ‎")(1), "‎,‏‎ ")
                pli1.Text = entries(0)
                pli2.Text = entries(1)
        End Select
    End Sub

    Private Sub addLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addLight.Click
        ' lightNumber numbers the added lights, so that no number is given twice after a removal.
        Lights.Items.Add(lightNumber & ") نور  ‎: ‏ ‎" & pli1.Text & "‎,‏‎ " & pli2.Text)
        lightNumber += 1
        saveLights()
    End Sub

    Private Sub removeLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeLight.Click
        ' Indexes 0 to 2 are the built-in lights and cannot be removed.
        If Lights.SelectedIndex > 2 Then
            Lights.Items.RemoveAt(Lights.SelectedIndex)
            saveLights()
        End If
    End Sub

    ''' <summary>
    ''' Writes Lights.datW as MainForm_Load reads it: lightNumber, then one line per added light.
    ''' </summary>
    Private Sub saveLights()
        ' File number 1 is also used by the session save and open handlers, so only one of them
        ' can have it open at a time. Output mode replaces the file.
        FileOpen(1, "Lights.datW", OpenMode.Output)
        PrintLine(1, CStr(lightNumber))
        ' Items 0 to 2 are the built-in lights and are not written.
        For i = 3 To Lights.Items.Count - 1
            PrintLine(1, Lights.Items(i))
        Next
        FileClose(1)
    End Sub

    Private Sub pli1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pli1.TextChanged, pli2.TextChanged, PnlInpt.Enter
        ' The red mark of an unreadable light goes once the light is edited.
        pli1.ForeColor = Color.Black
        pli2.ForeColor = Color.Black
    End Sub


#Region "Draw Type"
    Private Sub DrawWavesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrawWavesToolStripMenuItem.Click
        DrawWavesToolStripMenuItem.Checked = True
        JonzMatrixToolStripMenuItem.Checked = False
        ' Panel4 holds the matrix calculator. Hiding it returns to the wave view.
        Panel4.Visible = False
    End Sub

    Private Sub JonzMatrixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JonzMatrixToolStripMenuItem.Click, Jonse2ToolStripMenuItem1.Click
        JonzMatrixToolStripMenuItem.Checked = True
        DrawWavesToolStripMenuItem.Checked = False
        Panel4.Visible = True
        ' This goes through Playbutton_Click so playState and the button image stay in step with the
        ' stopped timer.
        If Timerw.Enabled Or Timerf.Enabled Then Playbutton_Click(JonzMatrixToolStripMenuItem, EventArgs.Empty)
    End Sub
#End Region

    Private Sub Matters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Matters.SelectedIndexChanged
        LabelMatter.Text = Matters.SelectedItem
        enableOptions(Matters.SelectedIndex)
        ' The fixed entries are assigned after enableOptions so they override whatever the radio handlers
        ' wrote.
        Select Case Matters.SelectedIndex
            Case 0
                in1.Text = "1"
                in2.Text = "0"
                in3.Text = "0"
                in4.Text = "0"
            Case 1
                in1.Text = "1"
                in2.Text = "0"
                in3.Text = "0"
                in4.Text = "i"
            Case 2
                in1.Text = "1"
                in2.Text = "0"
                in3.Text = "0"
                in4.Text = "-1"
            Case 3
                in1.Text = "exp(0i)"
                in2.Text = "0"
                in3.Text = "0"
                ' in1 and in4 hold zero-phase exponentials, which stToCmplRX turns into 1+0i.
                in4.Text = "exp(0i)‎"
            Case 4
                in1.Text = "1"
                in2.Text = "-i"
                in3.Text = "i"
                in4.Text = "1"
        End Select
    End Sub

    ''' <summary>
    ''' Restores the prompt text and a 1, 0, 0, 1 identity matrix. LabelMatter's placeholder starts
    ''' with "(", so its TextChanged handler disables every option group.
    ''' </summary>
    Private Sub resetElement()
        Matters.Text = "یک ماده انتخاب کنید"
        LabelMatter.Text = "(ماده)"
        Matters.ForeColor = Color.DimGray
        NUDJZ1.Value = 1
        in1.Text = "1"
        in2.Text = "0"
        in3.Text = "0"
        in4.Text = "1"
    End Sub

    ''' <summary>
    ''' All groups are disabled and every radio and phase reset to its default before one group is
    ''' enabled: 0 enables LW, 1 L4W, 3 PhaseBox and 4 CW. Any other value, such as 2 or -1, enables
    ''' none. The resets fire the option handlers and Phase_ValueChanged, which may rewrite in1..in4
    ''' for the current element type.
    ''' </summary>
    Private Sub enableOptions(ByVal a As Integer)
        LW.Enabled = False
        L4W.Enabled = False
        CW.Enabled = False
        Sign45.Enabled = False
        PhaseBox.Enabled = False
        OFOGHI.Checked = True
        TOFOGHI.Checked = True
        Rast.Checked = True
        pl.Checked = True
        PhaseX.Value = 0
        PhaseY.Value = 0
        Select Case a
            Case 0
                LW.Enabled = True
            Case 1
                L4W.Enabled = True
            Case 3
                PhaseBox.Enabled = True
            Case 4
                CW.Enabled = True
        End Select
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The list buttons are enabled only once a row is selected. ClearList_Click and the
        ' session loader disable them again.
        up.Enabled = True
        Down.Enabled = True
        Topl.Enabled = True
        Bottoml.Enabled = True
        Change.Enabled = True
        ClearList.Enabled = True
        listcount()
    End Sub

    Private Sub Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Change.Click
        Dim entries(4) As String
        Dim row As String
        Dim pattern As String
        Dim parts(2) As String
        ' editState flips sign on every press: one press loads the selected row for editing and locks
        ' the list, the next writes the edit back. editState must be non-zero or it never changes.
        editState = editState * -1

        If editState > 0 Then
            Change.Text = "تغییر"
            ListBox1.Enabled = True
            AddToList.Enabled = True
            Dim j As Integer
            Dim k As Integer
            ' Room is made so that the selected row can be replaced by NUDJZ1 copies. For example,
            ' with rows A, B, C, B selected and NUDJZ1 = 3, two filler rows are appended and C is
            ' moved to the end. Rows 1 to 3 are then overwritten, giving A, X, X, X, C.
            If NUDJZ1.Value > 1 Then
                For j = 1 To NUDJZ1.Value - 1
                    ListBox1.Items.Add(" a ")
                Next
                ' The copy runs from the end backward, so no row is overwritten before it has been
                ' moved.
                For k = ListBox1.Items.Count - 1 To ListBox1.SelectedIndex + NUDJZ1.Value Step -1
                    ListBox1.Items.Item(k) = ListBox1.Items.Item(k - NUDJZ1.Value + 1)
                Next
                listcount()
            End If

            For j = 1 To NUDJZ1.Value
                ListBox1.Items.Item((ListBox1.SelectedIndex) - 1 + j) = LabelMatter.Text + "  ‎: ‏ ‎" + in1.Text + "‎,‏‎ " + in2.Text + "‎,‏‎ " + in3.Text + "‎,‏‎ " + in4.Text
            Next
            resetElement()
        Else
            Change.Text = "اعمال"
            Matters.Text = "تغییر ماده"
            Matters.ForeColor = Color.DimGray
            ListBox1.Enabled = False
            AddToList.Enabled = False
            ' With nothing selected, row 0 is the one edited.
            If ListBox1.SelectedIndex = -1 Then ListBox1.SelectedIndex = 0
            row = ListBox1.SelectedItem
            ' The separators must match those written by AddToList_Click and this method exactly,
            ' invisible marks included, or parts(1) does not exist.
            parts = Split(row, "  ‎: ‏ ‎")
            ' Setting the label fires LabelMatter_TextChanged, then enableOptions, whose radio resets
            ' rewrite in1..in4. The stored values are assigned after it so they win.
            LabelMatter.Text = parts(0).TrimEnd(" "c)
            entries = Split(parts(1), "‎,‏‎ ")
            in1.Text = entries(0)
            in2.Text = entries(1)
            in3.Text = entries(2)
            in4.Text = entries(3)
            ' The radios are checked to agree with the stored entries. For example, type 1 with
            ' in1 "1" and in2 "-1" gives the pattern "1-1", which checks R45 and mn.
            Select Case LabelMatter.Text(0)
                Case "1"
                    pattern = in1.Text + in2.Text
                    Select Case pattern
                        Case "10"
                            OFOGHI.Checked = True
                        Case "00"
                            GHAEM.Checked = True
                        Case "11"
                            R45.Checked = True
                            pl.Checked = True
                        Case "1-1"
                            R45.Checked = True
                            mn.Checked = True
                    End Select
                Case "2"
                    pattern = in1.Text + in4.Text + in2.Text
                    Select Case pattern
                        Case "1i0"
                            TOFOGHI.Checked = True
                        Case "1-i0"
                            TGHAEM.Checked = True
                        Case "11i"
                            T45.Checked = True
                            pl.Checked = True
                        Case "11-i"
                            T45.Checked = True
                            mn.Checked = True
                    End Select
                Case "4"
                    Dim phase As String
                    ' The phase is read between "exp(" and the closing "i)", which Remove cuts
                    ' off. Val stops at the first character it cannot read. For example,
                    ' "exp(0.7854i)" gives 0.7854 radians, which becomes 45 degrees. Setting
                    ' PhaseX then rewrites in1 through Phase_ValueChanged.
                    phase = Split(entries(0), "exp(")(1)
                    PhaseX.Value = Math.Round((Val(phase.Remove(phase.Length - 2, 2)) * 180 / PI), 2)
                    phase = Split(entries(3), "exp(")(1)
                    PhaseY.Value = Math.Round((Val(phase.Remove(phase.Length - 2, 2)) * 180 / PI), 2)
                Case "5"
                    pattern = in1.Text + in2.Text
                    Select Case pattern
                        Case "1-i"
                            Rast.Checked = True
                        Case "1i"
                            Chap.Checked = True
                    End Select
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Parses one matrix entry as either exp(phi i) or a real/imaginary pair; st must be non-empty,
    ''' since st(0) is read first. On a failed parse it sets raise_Err to 1, turns pli1 or pli2 red
    ''' and returns 0+0i.
    ''' </summary>
    Function stToCmplRX(ByVal st As String) As Complex
        Dim phi As Double
        Dim res As New Complex(0, 0)

        ' A leading e or E marks the exp(phi i) form. Everything else is read as a real part
        ' followed by an optional imaginary part.
        If st(0) = "e" Or st(0) = "E" Then
            Dim exp_reg = New System.Text.RegularExpressions.Regex( _
                "(?:[e|E]{1}[x|X]{1}[p|P]{1}\([ ]*(?<phi>[+-]*[\d]*[.]?[\d]*(?:[e|E]?[+|-]?[\d]+)?)i[ ]*\)){1}", RegularExpressions.RegexOptions.IgnoreCase)

            ' Regex.Split puts the captured phi between the text before and after the match, so
            ' exp(1) is the angle. When there is no match, only the original string comes back,
            ' with length 1.
            Dim exp() = exp_reg.Split(st)
            If exp.Length > 1 Then

                ' An empty or bare sign phi means a unit angle. For example, "exp(-i)" gives phi =
                ' -1, so the result is cos(-1) + i·sin(-1).
                Select Case exp(1)
                    Case ""
                        exp(1) = "1"
                    Case "+"
                        exp(1) = "1"
                    Case "-"
                        exp(1) = "-1"
                End Select

                phi = Val(exp(1))
                Dim x1 = Cos(phi), y1 = Sin(phi)
                res.real = x1
                res.imaginary = y1
            Else
                raise_Err = 1
                If st = pli1.Text Then
                    pli1.ForeColor = Color.Red
                Else
                    pli2.ForeColor = Color.Red
                End If

            End If
        Else
            Dim imagText As String
            Dim real_img_reg As New System.Text.RegularExpressions.Regex( _
       "^(?:(?<real_part>[ ]*[+|-]?[ ]*[\d]*[.]?[\d]*(?:[e|E]?[+|-]?[\d]+)?\b(?!i)\b)?(?<imag_part>[ ]*[+|-]?[ ]*[\d]*[.]?[\d]*(?:[\d][e|E]?[+|-]?[\d]+)?i)?$)", RegularExpressions.RegexOptions.IgnoreCase)
            ' Split returns only the groups that took part in the match. For example, "2-3i" gives
            ' "", "2", "-3i", "". When nothing matches, only the string itself comes back, which
            ' fails the length check.
            Dim x() = real_img_reg.Split(st)
            If x.Length > 2 Then
                ' A real-part capture that is only a sign, a point or an "i" is really the start
                ' of the imaginary part. For example, "-3i" captures "-" as real and "3i" as
                ' imaginary, which are joined back into -3i. A lone "i" gives x(1) = "i", which
                ' becomes 1i.
                If (x(1).EndsWith("-") Or x(1).EndsWith("+") Or x(1).EndsWith(".") Or x(1).EndsWith("i")) Then
                    imagText = x(1) + x(2)
                    res.real = 0
                    res.imaginary = Val(imagText.Substring(0, imagText.Length - 1))
                    If x(1) = "i" Or x(1) = "+i" Or x(1) = "-i" Then res.imaginary = Val(x(1).Replace("i", "1"))
                    Return res
                End If
                res.real = Val(x(1))
                If x(2) <> "" Then res.imaginary = Val(x(2).Substring(0, x(2).Length - 1))
                ' A bare "i" or "±i" has no digits for Val, so the "i" is replaced by 1.
                If x(2) = "i" Or x(2) = "+i" Or x(2) = "-i" Then res.imaginary = Val(x(2).Replace("i", "1"))
            Else
                raise_Err = 1
                If st = pli1.Text Then
                    pli1.ForeColor = Color.Red
                Else
                    pli2.ForeColor = Color.Red
                End If

            End If
        End If
        Return res
    End Function

    ''' <summary>
    ''' Multiplies a row-major 2x2 matrix {a, b, c, d} by a two-entry vector. The arguments are
    ''' late-bound, so Complex operators are used on Complex arrays.
    ''' </summary>
    Private Function mulMtrxV(ByVal mtx1 As Object, ByVal mtx2 As Object)
        Return {mtx1(0) * mtx2(0) + mtx1(1) * mtx2(1),
                mtx1(2) * mtx2(0) + mtx1(3) * mtx2(1)}
    End Function

    ''' <summary>
    ''' Returns False as soon as any argument equals 0+0i. With no arguments it returns True.
    ''' </summary>
    Private Function allNonZero(ByVal ParamArray mtx() As Object) As Boolean
        Dim zero As New Complex(0, 0)
        For i = 0 To mtx.Length - 1
            If mtx(i) = zero Then
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Returns True only when every argument equals 0+0i, which includes the case of no arguments.
    ''' </summary>
    Private Function allZero(ByVal ParamArray mtx() As Complex) As Boolean
        Dim zero As New Complex(0, 0)
        For i = 0 To mtx.Length - 1
            If mtx(i) <> zero Then
                Return False
            End If
        Next
        Return True
    End Function


    ''' <summary>
    ''' The light meets the rows of ListBox1 from row 0 down, so the total matrix is
    ''' M(last row) x ... x M(row 0). An empty or unreadable input light stops the calculation.
    ''' </summary>
    Private Sub Calculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calculate.Click
        Dim zero As New Complex(0, 0), one As New Complex(1, 0)
        Dim light() As Complex = {zero, zero}
        raise_Err = 0
        ' Empty texts are caught here because stToCmplRX reads st(0).
        If pli1.Text = "" Then raise_Err = 1 : pli1.ForeColor = Color.Red
        If pli2.Text = "" Then raise_Err = 1 : pli2.ForeColor = Color.Red
        If raise_Err = 0 Then light = {stToCmplRX(pli1.Text), stToCmplRX(pli2.Text)}
        If raise_Err = 1 Then
            MsgBox(".نور ورودی را درست وارد کنید", MsgBoxStyle.Exclamation, "خطا")
            Exit Sub
        End If
        ' m starts as the identity matrix, so an empty list leaves the input light unchanged.
        Dim m() As Complex = {one, zero, zero, one}
        For Each row As String In ListBox1.Items
            ' Each row is split as Change_Click splits it.
            Dim entries() As String = Split(Split(row, "  ‎: ‏ ‎")(1), "‎,‏‎ ")
            Dim el() As Complex = {stToCmplRX(entries(0)), stToCmplRX(entries(1)), stToCmplRX(entries(2)), stToCmplRX(entries(3))}
            ' The columns of el times m are built one at a time and repacked in row-major order,
            ' so m becomes el·m.
            Dim col1 = mulMtrxV(el, {m(0), m(2)}), col2 = mulMtrxV(el, {m(1), m(3)})
            m = {col1(0), col2(0), col1(1), col2(1)}
        Next
        ' The eigenvalues are the roots of x^2 - trace*x + det. With both off-diagonal entries zero
        ' they are the diagonal entries, and the unit vectors are the eigenvectors.
        Dim v1() As Complex = {one, zero}, v2() As Complex = {zero, one}
        If allZero(m(1), m(2)) Then
            lam1 = m(0) : lam2 = m(3)
        Else
            Dim trace As Complex = m(0) + m(3), two As New Complex(2, 0)
            ' For example, m = {0, 1, 1, 0} has trace 0 and det -1, so root = 2, lam1 = 1, lam2 =
            ' -1, and since m(1) ≠ 0 the eigenvectors are (1, 1) and (1, -1).
            Dim root As Complex = (trace * trace - New Complex(4, 0) * (m(0) * m(3) - m(1) * m(2))).sqrt()
            lam1 = (trace + root) / two
            lam2 = (trace - root) / two
            ' Either vector form zeroes one row of m - lam·I. The second form is used when m(1) is
            ' zero, in which case m(2) is non-zero because the diagonal case was excluded.
            If allNonZero(m(1)) Then
                v1 = {m(1), lam1 - m(0)} : v2 = {m(1), lam2 - m(0)}
            Else
                v1 = {lam1 - m(3), m(2)} : v2 = {lam2 - m(3), m(2)}
            End If
        End If
        Dim outLight = mulMtrxV(m, light)
        Dim values() As Complex = {m(0), m(1), m(2), m(3), outLight(0), outLight(1), lam1, lam2, v1(0), v1(1), v2(0), v2(1)}
        For i = 0 To values.Length - 1
            ' Index i of values goes to the control at index i of results(), so both lists must
            ' keep the same order.
            results()(i).Tag = values(i)
        Next
        showResults()
    End Sub

    ''' <summary>
    ''' The boxes and labels that show results, in the order Calculate_Click fills them. Each keeps
    ''' its value in Tag, so that a new precision can show it again.
    ''' </summary>
    Private Function results() As Control()
        Return {TM1, TM2, TM3, TM4, ot1, ot2, lam1_val, lam2_val, otl11, otl12, otl21, otl22}
    End Function

    Private Sub showResults()
        For Each box As Control In results()
            ' Controls with no Complex Tag, such as those not yet calculated, keep their text.
            If TypeOf box.Tag Is Complex Then box.Text = box.Tag.display(precision)
        Next
    End Sub

    Private Sub ComboBoxPrecision_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPrecision.TextChanged, ComboBoxPrecision.Click
        ' The box then shows the choice as at start, which is not one of the items, so it is not
        ' read back as a new choice.
        If Not ComboBoxPrecision.Items.Contains(ComboBoxPrecision.Text) Then Exit Sub
        precision = Val(ComboBoxPrecision.Text)
        ' The chosen precision is shown as one character at code point &H6F0 plus the precision,
        ' so a precision of 3 uses &H6F3.
        ComboBoxPrecision.Text = "دقت=" & ChrW(&H6F0 + precision)
        showResults()
    End Sub

    Private Sub TM1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TM1.Click, TM2.Click, TM3.Click, TM4.Click, ot1.Click, ot2.Click, otl11.MouseClick, otl12.Click, otl21.Click, otl22.Click
        ' The whole value is selected, ready to copy.
        sender.SelectAll()
    End Sub

    Private Sub ClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearList.Click
        Dim ind As Integer
        ' A pending edit is written back first, so the list is enabled before rows are removed.
        If Change.Text = "اعمال" Then Change_Click(ClearList, EventArgs.Empty)
        ' With no row selected, row 0 is the one deleted.
        If ListBox1.SelectedIndex > 0 Then ind = ListBox1.SelectedIndex Else ind = 0
        If SelectedDelete.Checked Then
            ListBox1.Items.RemoveAt(ind)
            If ListBox1.Items.Count > 0 Then
                ' The row above the deleted one is selected, or row 0 when the first row was
                ' removed. For example, deleting index 2 selects index 1.
                If ind <= 0 Then ind = 1
                ListBox1.SelectedIndex = ind - 1
            End If
            If ListBox1.Items.Count = 0 Then
                Label_Empty.Visible = True
                ClearList.Enabled = False
                Change.Enabled = False
                up.Enabled = False
                Down.Enabled = False
                Topl.Enabled = False
                Bottoml.Enabled = False
            End If
        ElseIf AllDelete.Checked Then
            ListBox1.Items.Clear()
            Label_Empty.Visible = True
            ClearList.Enabled = False
            Change.Enabled = False
            up.Enabled = False
            Down.Enabled = False
            Topl.Enabled = False
            Bottoml.Enabled = False
        End If
        listcount()
    End Sub


    Private Sub up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles up.Click, Down.Click, Topl.Click, Bottoml.Click
        Dim ind As Integer
        Dim vl As Integer
        Dim ds As String
        ind = ListBox1.SelectedIndex
        vl = ListBox1.Items.Count - 1
        ' With nothing selected, row 0 is moved. Each move is skipped when it would go past the
        ' top or bottom.
        If ind = -1 Then ind = 0
        If sender.Equals(up) And ind > 0 Then
            ds = ListBox1.Items.Item(ind)

            ListBox1.Items.Item(ind) = ListBox1.Items.Item(ind - 1)
            ListBox1.Items.Item(ind - 1) = ds
            ListBox1.SelectedIndex = ind - 1
        ElseIf sender.Equals(Down) And ind < vl Then
            ds = ListBox1.Items.Item(ind)
            ListBox1.Items.Item(ind) = ListBox1.Items.Item(ind + 1)
            ListBox1.Items.Item(ind + 1) = ds
            ListBox1.SelectedIndex = ind + 1
        ElseIf sender.Equals(Topl) And ind > 0 Then
            ds = ListBox1.Items.Item(ind)
            ListBox1.Items.RemoveAt(ind)
            ListBox1.Items.Insert(0, ds)
            ListBox1.SelectedIndex = 0
        ElseIf sender.Equals(Bottoml) And ind < vl Then
            ds = ListBox1.Items.Item(ind)
            ListBox1.Items.RemoveAt(ind)
            ListBox1.Items.Add(ds)
            ' The count is unchanged by the move, so vl is still the last index.
            ListBox1.SelectedIndex = vl
        End If
    End Sub

    ''' <summary>
    ''' A session is a text file: pli1, pli2, then one line per ListBox1 row.
    ''' </summary>
    Private Sub SaveSessionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSessionToolStripMenuItem.Click
        SFDialog1.Filter = "Text files (*.txt)|*.txt"
        If SFDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        FileOpen(1, SFDialog1.FileName, OpenMode.Output)
        PrintLine(1, pli1.Text)
        PrintLine(1, pli2.Text)
        For Each row As String In ListBox1.Items
            PrintLine(1, row)
        Next
        FileClose(1)
    End Sub

    Private Sub OpenFileToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileToolStripMenuItem2.Click
        OFDialog1.Filter = "Text files (*.txt)|*.txt"
        If OFDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' A pending edit is applied first, as ClearList_Click does, so the list is enabled again.
        If Change.Text = "اعمال" Then Change_Click(OpenFileToolStripMenuItem2, EventArgs.Empty)
        ListBox1.Items.Clear()
        FileOpen(1, OFDialog1.FileName, OpenMode.Input)
        ' The first two lines are the input light and every further line is a list row, in the
        ' layout written by SaveSessionToolStripMenuItem_Click.
        pli1.Text = LineInput(1)
        pli2.Text = LineInput(1)
        Do Until EOF(1)
            ListBox1.Items.Add(LineInput(1))
        Loop
        FileClose(1)
        ' No row is selected, so the list buttons wait for a selection, as after clearing the list.
        Label_Empty.Visible = ListBox1.Items.Count = 0
        For Each button As Control In {ClearList, Change, up, Down, Topl, Bottoml}
            button.Enabled = False
        Next
        listcount()
        ' Switches to the matrix view, which also pauses any running wave timer.
        JonzMatrixToolStripMenuItem_Click(OpenFileToolStripMenuItem2, EventArgs.Empty)
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        ' The PDF is looked up relative to the current directory and opened by the shell.
        Process.Start(Path.GetFullPath("Waves_Help.PDF"))
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        If AboutBox1.Visible = False Then AboutBox1.ShowDialog()
    End Sub

    Private Sub listcount()
        Labelcount.Text = "تعداد موارد لیست‎:‏ " & ListBox1.Items.Count
        ' Shows the index counted from 1. With no selection it shows 0.
        LabelIndex.Text = "اندیس انتخاب‌شده‎:‏ " & (ListBox1.SelectedIndex + 1)
    End Sub


    ''' <summary>
    ''' Applies only to element type 1. The sign radios pl and mn are shared with L4W_Enter, and
    ''' each handler checks the type so only one of them writes. For example, R45 with mn gives 1,
    ''' -1, -1, 1.
    ''' </summary>
    Private Sub LW_BindingContextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LW.BindingContextChanged, R45.CheckedChanged, GHAEM.CheckedChanged, OFOGHI.CheckedChanged, mn.CheckedChanged, pl.CheckedChanged
        If Val(LabelMatter.Text(0)) = 1 Then
            If OFOGHI.Checked Then
                Sign45.Enabled = False
                in1.Text = "1"
                in2.Text = "0"
                in3.Text = "0"
                in4.Text = "0"
            ElseIf GHAEM.Checked Then
                Sign45.Enabled = False
                in1.Text = "0"
                in2.Text = "0"
                in3.Text = "0"
                in4.Text = "1"

            ElseIf R45.Checked Then
                ' Sign45 is enabled only for the choice whose off-diagonal sign can be picked.
                Sign45.Enabled = True
                If pl.Checked Then
                    in1.Text = "1"
                    in2.Text = "1"
                    in3.Text = "1"
                    in4.Text = "1"
                ElseIf mn.Checked Then
                    in1.Text = "1"
                    in2.Text = "-1"
                    in3.Text = "-1"
                    in4.Text = "1"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies only to element type 5. R45 is also wired here, but this handler exits for type 1.
    ''' </summary>
    Private Sub CW_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Chap.CheckedChanged, R45.CheckedChanged, CW.Enter, Rast.CheckedChanged
        If Val(LabelMatter.Text(0)) <> 5 Then Exit Sub
        If Rast.Checked Then
            in1.Text = "1"
            in2.Text = "-i"
            in3.Text = "i"
            in4.Text = "1"
        ElseIf Chap.Checked Then
            in1.Text = "1"
            in2.Text = "i"
            in3.Text = "-i"
            in4.Text = "1"
        End If
    End Sub

    Private Sub L4W_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles L4W.Enter, L4W.BindingContextChanged, T45.CheckedChanged, TGHAEM.CheckedChanged, TOFOGHI.CheckedChanged, mn.CheckedChanged, pl.CheckedChanged
        ' The same pattern as the type 1 handler, with imaginary entries. For example, T45 with pl
        ' gives 1, i, i, 1.
        If Val(LabelMatter.Text(0)) = 2 Then
            If TOFOGHI.Checked Then
                Sign45.Enabled = False
                in1.Text = "1"
                in2.Text = "0"
                in3.Text = "0"
                in4.Text = "i"
            ElseIf TGHAEM.Checked Then
                Sign45.Enabled = False
                in1.Text = "1"
                in2.Text = "0"
                in3.Text = "0"
                in4.Text = "-i"
            ElseIf T45.Checked Then
                Sign45.Enabled = True
                If pl.Checked Then
                    in1.Text = "1"
                    in2.Text = "i"
                    in3.Text = "i"
                    in4.Text = "1"
                ElseIf mn.Checked Then
                    in1.Text = "1"
                    in2.Text = "-i"
                    in3.Text = "-i"
                    in4.Text = "1"
                End If
            End If
        End If
    End Sub

    Private Sub Phase_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhaseX.ValueChanged, PhaseY.ValueChanged
        Dim radians As Object
        ' Degrees become radians rounded to four places. For example, 45 becomes 0.7854, giving
        ' "exp(0.7854i)".
        radians = Math.Round(((sender.Value) * PI / 180), 4)
        If sender.Equals(PhaseX) Then
            ' String.Format follows the current culture, whose decimal separator may be "/". Val
            ' in stToCmplRX and Change_Click reads only ".", so "/" is replaced.
            in1.Text = String.Format("exp({0}i)", radians).Replace("/", ".")
        ElseIf sender.Equals(PhaseY) Then
            in4.Text = String.Format("exp({0}i)‎", radians).Replace("/", ".")
        End If
    End Sub

    Private Sub LabelMatter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatter.TextChanged
        ' The first character of the label is the element type, 1 to 5. The placeholder starts
        ' with "(", which Val reads as 0, so enableOptions(-1) disables every group.
        enableOptions(Val(LabelMatter.Text(0)) - 1)
    End Sub

End Class
