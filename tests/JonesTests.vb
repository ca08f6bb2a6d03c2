''' <summary>
''' Checks the polarisation-matrix part of MainForm by filling its controls and reading the
''' displayed text back. Entries joins the four matrix inputs, Shown joins the text of any boxes,
''' and Calculate sets the light and presses the button. Most tests build an element list through
''' Ui, then compare the total matrix, output light, eigenvalues and eigenvectors as strings. Others
''' cover unreadable light, a precision change and editing a stored list entry.
''' </summary>
Public Class JonesTests
    Private Shared Function Entries(ByVal form As MainForm) As String
        Return String.Join(" ", form.in1.Text, form.in2.Text, form.in3.Text, form.in4.Text)
    End Function

    ''' <summary>
    ''' Joins the Text of the given boxes with single spaces in the order passed, so "1+i 0" means
    ''' the first box shows 1+i and the second shows 0.
    ''' </summary>
    Private Shared Function Shown(ByVal ParamArray boxes() As Control) As String
        Return String.Join(" ", boxes.Select(Function(b) b.Text))
    End Function

    ''' <summary>
    ''' Sets both light components as text before pressing Calculate, so every result read
    ''' afterwards comes from that one click.
    ''' </summary>
    Private Shared Sub Calculate(ByVal form As MainForm, ByVal x As String, ByVal y As String)
        form.pli1.Text = x
        form.pli2.Text = y
        form.Calculate.PerformClick()
    End Sub

    <Fact>
    Sub CalculateGivesTheTotalMatrixOutputAndEigenvectors()
        Using form As MainForm = Ui.StartJones()
            Ui.Add(form, 1, form.T45)
            Ui.Add(form, 0)
            Calculate(form, "1", "1")
            Assert.Equal("1 i 0 0", Shown(form.TM1, form.TM2, form.TM3, form.TM4))
            Assert.Equal("1+i 0", Shown(form.ot1, form.ot2))
            Assert.Equal("1 0", Shown(form.lam1_val, form.lam2_val))
            Assert.Equal("i 0 i -1", Shown(form.otl11, form.otl12, form.otl21, form.otl22))
        End Using
    End Sub

    <Fact>
    Sub EigenvectorsFollowTheNonZeroEntries()
        Using form As MainForm = Ui.StartJones()
            ' The polariser first: the upper right entry is zero, so the lower left one is used.
            Ui.Add(form, 0)
            Ui.Add(form, 1, form.T45)
            Calculate(form, "1", "1")
            Assert.Equal("1 0 i 0", Shown(form.TM1, form.TM2, form.TM3, form.TM4))
            Assert.Equal("1 i", Shown(form.ot1, form.ot2))
            Assert.Equal("1 i 0 i", Shown(form.otl11, form.otl12, form.otl21, form.otl22))
            ' A quarter-wave plate alone is diagonal: eigenvalues 1 and i, unit eigenvectors.
            form.AllDelete.Checked = True
            form.ListBox1.SelectedIndex = 0
            form.ClearList.PerformClick()
            Ui.Add(form, 1)
            Calculate(form, "1", "1")
            Assert.Equal("1 i", Shown(form.lam1_val, form.lam2_val))
            Assert.Equal("1 0 0 1", Shown(form.otl11, form.otl12, form.otl21, form.otl22))
            ' At 45 degrees the discriminant is -4, whose root is 2i.
            form.ListBox1.SelectedIndex = 0
            form.ClearList.PerformClick()
            Ui.Add(form, 1, form.T45)
            Calculate(form, "1", "1")
            ' The eigenvalues are half the trace plus or minus half the root, so (2 ± 2i)/2 gives
            ' 1+i and 1-i.
            Assert.Equal("1+i 1-i", Shown(form.lam1_val, form.lam2_val))
            Assert.Equal("i i i -i", Shown(form.otl11, form.otl12, form.otl21, form.otl22))
        End Using
    End Sub

    <Fact>
    Sub TheSquareRootLeavesItsValueAsItWas()
        ' sqrt must return a new value, since z still displays -4 afterwards. display drops a zero
        ' real or imaginary part, as in "2i" and "-4".
        Dim z As New Complex(-4, 0)
        Assert.Equal("2i", z.sqrt().display())
        Assert.Equal("-4", z.display())
    End Sub

    <Fact>
    Sub AnUnreadableOrEmptyLightIsMarkedAndNothingIsComputed()
        Using form As MainForm = Ui.StartJones()
            Ui.Add(form, 0)
            ' Ui.Answer is set up before each Calculate and its returned function is read after
            ' it, so each bad input is checked on its own.
            Dim answered = Ui.Answer(True)
            Calculate(form, "abc", "1")
            Assert.True(answered())
            Assert.Equal(Color.Red, form.pli1.ForeColor)
            ' An empty TM1 here, and an empty ot1 below, show that Calculate stopped before
            ' writing any result.
            Assert.Equal("", form.TM1.Text)
            answered = Ui.Answer(True)
            Calculate(form, "1", "")
            Assert.True(answered())
            Assert.Equal(Color.Red, form.pli2.ForeColor)
            Assert.Equal("", form.ot1.Text)
            ' Editing the light clears the mark.
            form.pli2.Text = "1"
            Assert.Equal(Color.Black, form.pli2.ForeColor)
        End Using
    End Sub

    <Fact>
    Sub ANewPrecisionChangesTheDigitsShown()
        Using form As MainForm = Ui.StartJones()
            form.Matters.SelectedIndex = 3
            form.PhaseX.Value = 45
            form.AddToList.PerformClick()
            Calculate(form, "1", "0")
            ' MainForm_Load sets precision to 2, so a value of about 0.7071 in both parts shows as
            ' 0.71.
            Assert.Equal("0.71+0.71i", form.TM1.Text)
            ' Setting the text alone redraws TM1 and ot1 with three digits, and Calculate is not
            ' pressed again.
            form.ComboBoxPrecision.Text = "3"
            Assert.Equal("دقت=۳", form.ComboBoxPrecision.Text)
            Assert.Equal("0.707+0.707i", form.TM1.Text)
            Assert.Equal("0.707+0.707i", form.ot1.Text)
            form.TM1.Focus()
            ' OnClick is protected, so Ui.Raise calls it. A click on a result box must select all
            ' of its text.
            Ui.Raise(form.TM1, "OnClick", EventArgs.Empty)
            Assert.Equal(form.TM1.Text, form.TM1.SelectedText)
        End Using
    End Sub

    <Fact>
    Sub LinearPolariserAtFortyFiveDegreesKeepsItsMatrix()
        Using form As MainForm = Ui.StartJones()
            form.Matters.SelectedIndex = 0
            form.R45.Checked = True
            ' With index 0 and R45 the four entries are all 1. Checking mn then negates the two
            ' off-diagonal entries.
            Assert.Equal("1 1 1 1", Entries(form))
            form.mn.Checked = True
            Assert.Equal("1 -1 -1 1", Entries(form))
            form.AddToList.PerformClick()
            form.ListBox1.SelectedIndex = 0
            ' The first Change click loads the stored entry back into the inputs and keeps mn
            ' checked. The second click writes it back to the list.
            form.Change.PerformClick()
            Assert.Equal("1 -1 -1 1", Entries(form))
            Assert.True(form.mn.Checked)
            form.Change.PerformClick()
            ' The list text separates entries with a comma surrounded by left-to-right (U+200E)
            ' and right-to-left (U+200F) marks, and the item is compared only by its ending.
            Assert.EndsWith("1" & ChrW(&H200E) & "," & ChrW(&H200F) & ChrW(&H200E) & " -1" & ChrW(&H200E) & "," & ChrW(&H200F) & ChrW(&H200E) & " -1" & ChrW(&H200E) & "," & ChrW(&H200F) & ChrW(&H200E) & " 1", form.ListBox1.Items(0))
        End Using
    End Sub
End Class
