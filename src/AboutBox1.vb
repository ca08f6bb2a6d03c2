''' <summary>
''' Shows an about form that closes when the user clicks the form or almost any control on it, and
''' whose link label opens a web page. The load and link-clicked handlers are empty.
''' </summary>
Public NotInheritable Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    ''' <summary>
    ''' This one handler serves the form and every listed child control, so a click on any of them
    ''' closes the form.
    ''' </summary>
    Private Sub form_Click(sender As Object, e As EventArgs) Handles MyBase.Click, LabelCopyright.Click, label_coment.click, LabelCompanyName.Click, LabelProductName.Click, LabelVersion.Click, LogoPictureBox.Click, Labelsignatur.Click, Label_master.Click, TableLayoutPanel.click
        Me.Close()
    End Sub


    Private Sub LinkLabel1_Click(sender As Object, e As EventArgs) Handles LinkLabel1.Click
        LinkLabel1.LinkVisited = True
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("http://blog.example/post/%D8%A8%D8%B1%D9%86%D8%A7%D9%85%D9%87-%D8%A7%D9%85%D9%88%D8%A7%D8%AC-%D9%86%DA%AF%D8%A7%D8%B1%D8%B4-1-5")
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    End Sub


End Class
