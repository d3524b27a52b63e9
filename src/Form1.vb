''' <summary>
''' Lets the user pick a translation and then a book from either of two lists, and shows that book's
''' first page in the embedded browser. The combo box handler stores a translation path segment and
''' enables both lists; each list handler joins the site, that segment and the selected book text
''' into a URL, shows it in the title and label, and navigates.
''' </summary>
Public Class Form1
    Dim book As String
    Dim chapter As String
    Dim verse As String
    Dim search As String
    Dim translation As String
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        search = "http://mbible.com" + translation + "/" & ListBox1.SelectedItem & "/1.htm"
        Me.Text = "Bible Quick Reference = (" + search + ")"
        Label3.Text = "Selected Tranlation: " & ComboBox1.SelectedItem & "   Selected Book: " & ListBox1.SelectedItem
        Me.WebBrowser1.Navigate(search)
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Both lists write the same search field and label, so the last list clicked decides the
        ' page shown.
        search = "http://mbible.com" + translation + "/" & ListBox2.SelectedItem & "/1.htm"
        Me.Text = "Bible Quick Reference = (" + search + ")"
        Label3.Text = "Selected Tranlation: " & ComboBox1.SelectedItem & "   Selected Book: " & ListBox2.SelectedItem
        Me.WebBrowser1.Navigate(search)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Application.Exit()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Only indexes 0 and 1 are handled; any other, such as -1 from typed text, changes
        ' nothing.
        Select Case ComboBox1.SelectedIndex
            Case 0
                translation = "/kjv"
                Label3.Text = "Select a Book"
                ' The book lists start disabled, so translation is set before either list handler
                ' builds a URL.
                ListBox1.Enabled = True
                ListBox2.Enabled = True
            Case 1
                translation = "/niv"
                Label3.Text = "Select a Book"
                ListBox1.Enabled = True
                ListBox2.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Ends the whole application, not just this form.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub
End Class
