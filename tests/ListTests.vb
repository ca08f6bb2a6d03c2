''' <summary>
''' Checks the element list in ListBox1: rows are added by Ui.Add, moved with Topl and Bottoml,
''' replaced through Change, and saved to and opened from a session file. Reopening that file must
''' restore the rows, the light inputs and the calculated results, and each test starts from a fresh
''' form in Jones mode.
''' </summary>
Public Class ListTests
    Private Shared Function Rows(ByVal form As MainForm) As String
        ' Takes the first character of each row and joins them with spaces; elements 0, 1 and 2
        ' give "1 2 3".
        Return String.Join(" ", form.ListBox1.Items.Cast(Of String)().Select(Function(r) r(0)))
    End Function

    <Fact>
    Sub TopAndBottomMoveTheChosenRow()
        Using form As MainForm = Ui.StartJones()
            Ui.Add(form, 0)
            Ui.Add(form, 1)
            Ui.Add(form, 2)
            form.ListBox1.SelectedIndex = 2
            ' Topl moves the third row to the front, and the selection follows it to index 0.
            form.Topl.PerformClick()
            Assert.Equal("3 1 2", Rows(form))
            Assert.Equal(0, form.ListBox1.SelectedIndex)
            form.Bottoml.PerformClick()
            Assert.Equal("1 2 3", Rows(form))
            Assert.Equal(2, form.ListBox1.SelectedIndex)
            ' LabelIndex ends in the 1-based position of the chosen row, here 3.
            Assert.EndsWith(" 3", form.LabelIndex.Text)
            ' With no row chosen, row 0 moves.
            form.ListBox1.SelectedIndex = -1
            form.Bottoml.PerformClick()
            Assert.Equal("2 3 1", Rows(form))
        End Using
    End Sub

    <Fact>
    Sub AnEditWithACountReplacesTheRowWithThatManyRows()
        Using form As MainForm = Ui.StartJones()
            Ui.Add(form, 0)
            Ui.Add(form, 1)
            Ui.Add(form, 2)
            form.ListBox1.SelectedIndex = 0
            ' The first click starts editing row 0; with NUDJZ1 at 3, the second click puts three
            ' copies in its place.
            form.Change.PerformClick()
            form.NUDJZ1.Value = 3
            form.Change.PerformClick()
            Assert.Equal("1 1 1 2 3", Rows(form))
        End Using
    End Sub

    <Fact>
    Sub ASavedSessionOpensBackAndCalculatesTheSame()
        Using form As MainForm = Ui.StartJones()
            Ui.Add(form, 1, form.T45)
            Ui.Add(form, 4)
            Ui.Add(form, 0, form.R45)
            form.pli1.Text = "1"
            form.pli2.Text = "2-i"
            form.Calculate.PerformClick()
            Dim before As String = String.Join(" ", form.TM1.Text, form.TM4.Text, form.ot2.Text, form.lam1_val.Text, form.otl22.Text)
            Dim rows As Object() = form.ListBox1.Items.Cast(Of Object)().ToArray()
            form.SFDialog1.FileName = IO.Path.GetFullPath("session.txt")
            ' The timer starts before the click, so its tick runs inside the modal dialog's
            ' message loop and presses Save. The answered() check then shows that a dialog really
            ' appeared.
            Dim answered = Ui.Answer(True)
            form.SaveSessionToolStripMenuItem.PerformClick()
            Assert.True(answered())

            ' With AllDelete checked, ClearList empties the whole list, and the inputs are blanked
            ' so that the reload has to restore them.
            form.AllDelete.Checked = True
            form.ListBox1.SelectedIndex = 0
            form.ClearList.PerformClick()
            form.pli1.Text = ""
            form.pli2.Text = ""
            form.DrawWavesToolStripMenuItem.PerformClick()
            form.OFDialog1.FileName = IO.Path.GetFullPath("session.txt")
            answered = Ui.Answer(True)
            form.OpenFileToolStripMenuItem2.PerformClick()
            Assert.True(answered())
            Assert.True(form.Panel4.Visible)
            Assert.Equal(rows, form.ListBox1.Items.Cast(Of Object)().ToArray())
            Assert.Equal("1, 2-i", form.pli1.Text & ", " & form.pli2.Text)
            Assert.False(form.Label_Empty.Visible)
            Assert.EndsWith(" 3", form.Labelcount.Text)
            form.Calculate.PerformClick()
            ' The same five outputs show that the session kept everything Calculate reads.
            Assert.Equal(before, String.Join(" ", form.TM1.Text, form.TM4.Text, form.ot2.Text, form.lam1_val.Text, form.otl22.Text))

            ' Cancel in either dialog changes nothing.
            form.pli1.Text = "5"
            answered = Ui.Answer(False)
            form.OpenFileToolStripMenuItem2.PerformClick()
            Assert.True(answered())
            Assert.Equal("5", form.pli1.Text)
            answered = Ui.Answer(False)
            form.SaveSessionToolStripMenuItem.PerformClick()
            Assert.True(answered())
            ' The file still begins with "1" from the first save, even though pli1 now holds "5".
            Assert.Equal("1", IO.File.ReadAllLines("session.txt")(0))
        End Using
    End Sub
End Class
