' The four jobs of the main window, each driven through Form1's own controls.
Public Class Form1Tests

    ' Selects an entry as a click on it would; the handlers run as they do for the user.
    Private Shared Sub Pick(form As Form, name As String, index As Integer)
        Dim control As Object = form.Controls(name)
        control.SelectedIndex = index
    End Sub

    <Fact>
    Public Sub ChoosingATranslationEnablesTheBookLists()
        Using form As New WindowsApplication4.Form1()
            form.Show()
            form.Controls("ComboBox1").Text = "King James"
            Assert.False(form.Controls("ListBox1").Enabled)
            Assert.False(form.Controls("ListBox2").Enabled)
            Assert.Equal("Select a Translation", form.Controls("Label3").Text)

            Pick(form, "ComboBox1", 0)
            Assert.True(form.Controls("ListBox1").Enabled)
            Assert.True(form.Controls("ListBox2").Enabled)
            Assert.Equal("Select a Book", form.Controls("Label3").Text)
        End Using
    End Sub

    ' One row for each book list: ListBox1 holds the Old Testament, ListBox2 the New.
    <Theory>
    <InlineData(0, "ListBox1", 0, "http://mbible.com/kjv/genesis/1.htm", "King James Version", "genesis")>
    <InlineData(1, "ListBox2", 3, "http://mbible.com/niv/john/1.htm", "New Internation Version", "john")>
    Public Sub PickingABookShowsItsChapterOneAddress(translationIndex As Integer, list As String, bookIndex As Integer,
                                                     address As String, translation As String, book As String)
        Using form As New WindowsApplication4.Form1()
            form.Show()
            Pick(form, "ComboBox1", translationIndex)
            Pick(form, list, bookIndex)
            Assert.EndsWith(" = (" & address & ")", form.Text)
            Assert.Equal("Selected Tranlation: " & translation & "   Selected Book: " & book, form.Controls("Label3").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheApplication()
        Dim form As New WindowsApplication4.Form1()
        Dim reason = CloseReason.None
        AddHandler form.FormClosing, Sub(sender, e) reason = e.CloseReason
        ' Should EXIT not end the application, the form is closed here so that the test fails, not hangs.
        AddHandler form.Shown, Sub(sender, e)
                                   CType(form.Controls("Button1"), Button).PerformClick()
                                   If Not form.IsDisposed Then form.Close()
                               End Sub
        Application.Run(form)
        Assert.True(form.IsDisposed)
        Assert.Equal(CloseReason.ApplicationExitCall, reason)
    End Sub
End Class
