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

    <Fact>
    Public Sub PickingAnOldTestamentBookShowsItsAddress()
        Using form As New WindowsApplication4.Form1()
            form.Show()
            Pick(form, "ComboBox1", 0)
            Pick(form, "ListBox1", 0)
            Assert.EndsWith(" = (http://mbible.com/kjv/genesis/1.htm)", form.Text)
            Assert.Equal("Selected Tranlation: King James Version   Selected Book: genesis", form.Controls("Label3").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PickingANewTestamentBookShowsItsAddress()
        Using form As New WindowsApplication4.Form1()
            form.Show()
            Pick(form, "ComboBox1", 1)
            Pick(form, "ListBox2", 3)
            Assert.EndsWith(" = (http://mbible.com/niv/john/1.htm)", form.Text)
            Assert.Equal("Selected Tranlation: New Internation Version   Selected Book: john", form.Controls("Label3").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheApplication()
        Dim form As New WindowsApplication4.Form1()
        Dim reason = CloseReason.None
        AddHandler form.FormClosing, Sub(sender, e) reason = e.CloseReason
        AddHandler form.Shown, Sub(sender, e)
                                   CType(form.Controls("Button1"), Button).PerformClick()
                                   If Not form.IsDisposed Then form.Close()
                               End Sub
        Application.Run(form)
        Assert.True(form.IsDisposed)
        Assert.Equal(CloseReason.ApplicationExitCall, reason)
    End Sub
End Class
