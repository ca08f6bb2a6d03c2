''' <summary>
''' Checks the light presets through the form's controls: choosing an entry in Lights copies its two
''' parts into pli1 and pli2, and the add and remove buttons keep user lights in Lights.datW in the
''' working directory. A second form opened in that same directory reads those lights back.
''' </summary>
Public Class LightTests
    Private Shared Function Light(ByVal form As MainForm) As String
        ' Joins the two inputs as "first, second" so that each check compares a single string.
        Return form.pli1.Text & ", " & form.pli2.Text
    End Function

    <Fact>
    Sub BuiltInLightsFillTheInputBoxes()
        Using form As MainForm = Ui.StartJones()
            form.Lights.SelectedIndex = 0
            Assert.Equal("1, 0", Light(form))
            form.Lights.SelectedIndex = 1
            Assert.Equal("1, i", Light(form))
            form.Lights.SelectedIndex = 2
            Assert.Equal("2, i", Light(form))
            Assert.Equal(Color.Black, form.Lights.ForeColor)
        End Using
    End Sub

    <Fact>
    Sub AnAddedLightIsKeptUntilItIsRemoved()
        Using form As MainForm = Ui.StartJones()
            form.pli1.Text = "1"
            form.pli2.Text = "-i"
            form.addLight.PerformClick()
            form.pli1.Text = "exp(2i)"
            form.addLight.PerformClick()
        End Using
        ' This form is built without Ui.Start, so it stays in the folder the first form used and
        ' loads the two lights that form saved.
        Using form As New MainForm()
            form.Show()
            form.JonzMatrixToolStripMenuItem.PerformClick()
            Assert.Equal(5, form.Lights.Items.Count)
            form.Lights.SelectedIndex = 3
            Assert.Equal("1, -i", Light(form))
            form.Lights.SelectedIndex = 4
            Assert.Equal("exp(2i), -i", Light(form))
            ' Built-in lights stay; a removed light leaves the list and the file, and its number
            ' is not given again.
            form.Lights.SelectedIndex = 0
            form.removeLight.PerformClick()
            form.Lights.SelectedIndex = 3
            form.removeLight.PerformClick()
            ' Of the two removals only the one at index 3 takes effect, which leaves four entries.
            Assert.Equal(4, form.Lights.Items.Count)
            form.addLight.PerformClick()
            ' The file ends with the surviving added light and the new one, under "7) " and "8) ",
            ' below a first line of "9".
            Dim lines() As String = IO.File.ReadAllLines("Lights.datW")
            Assert.Equal("9", lines(0))
            Assert.Equal(2, lines.Length - 1)
            Assert.StartsWith("7) ", lines(1))
            Assert.StartsWith("8) ", lines(2))
        End Using
    End Sub

    <Fact>
    Sub EnteringAComboOpensItsList()
        Using form As MainForm = Ui.StartJones()
            form.pli1.Focus()
            ' Moving focus from pli1 onto Matters is what opens its list, and the list is closed
            ' again so the form is disposed with nothing dropped down.
            form.Matters.Focus()
            Assert.True(form.Matters.DroppedDown)
            Assert.Equal(Color.Black, form.Matters.ForeColor)
            form.Matters.DroppedDown = False
        End Using
    End Sub
End Class
