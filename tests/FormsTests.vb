' Each test drives the forms' default instances, as the program joins them.
Public Class FormsTests

    ''' <summary>
    ''' Wraps the project's My.Forms collection, whose properties return each form's default
    ''' instance and create a new one once the old one is disposed.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.SolvaTec.My.MyProject.MyForms
        Get
            Return Global.SolvaTec.My.MyProject.Forms
        End Get
    End Property

    <Fact>
    Public Sub StartMakesForm1DefaultInstanceTheMainForm()
        Dim app = Global.SolvaTec.My.MyProject.Application
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is not public, so reflection calls it as application startup would.
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.Same(Forms.Form1, app.GetType().GetProperty("MainForm", hidden).GetValue(app))
    End Sub

    <Fact>
    Public Sub AddNewPutsEachTextIntoTheListInTurn()
        Dim main = Forms.Form1
        ' Form1's default instance is shared across tests, so earlier items are cleared first.
        main.ListBox1.Items.Clear()
        main.Show()
        For Each item In {"first", "second"}
            main.Button1.PerformClick()
            ' Fetched anew each pass: the previous Form2 was disposed, so the click showed a fresh
            ' instance with an empty box.
            Dim add = Forms.Form2
            Assert.True(add.Visible)
            Assert.Equal("", add.rtf.Text)
            add.rtf.Text = item
            add.Button1.PerformClick()
            Assert.True(add.IsDisposed)
        Next
        Assert.Equal({"first", "second"}, main.ListBox1.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub AboutOpensFromTheMainWindowAndItsOkClosesIt()
        Forms.Form1.Show()
        Forms.Form1.Button2.PerformClick()
        Dim about = Forms.Form3
        Assert.True(about.Visible)
        about.Button1.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub BoxMenuCopiesTheWholeTextAndPastesTheClipboard()
        Dim add = Forms.Form2
        add.Show()
        add.rtf.Text = "whole text"
        add.SelectAllToolStripMenuItem.PerformClick()
        add.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("whole text", Clipboard.GetText())
        Clipboard.SetText("pasted")
        ' Cleared so the box holds only the pasted text.
        add.rtf.Clear()
        add.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("pasted", add.rtf.Text)
        ' Closing disposes the shown form, so later tests get a fresh Form2.
        add.Close()
    End Sub
End Class
