Imports System.IO
Imports CSharpTests.FormDriver

Public Class SimpleVBTests
    Implements IDisposable

    ''' <summary>
    ''' A GUID in the folder name keeps each test's files apart. xUnit builds a new instance per
    ''' test, so the constructor and Dispose bracket every test.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "simplevb-" & Guid.NewGuid().ToString())
    Private ReadOnly form As New Global.SimpleVB.SimpleVB()

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' vbLf is a single line feed, and the tests expect the viewer's text to keep it unchanged.
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "plain notes" & vbLf & "second line")
        File.WriteAllText(Path.Combine(folder, "page.htm"), "<html><body>a page</body></html>")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        ' The recursive delete removes the folder along with both test files. The form is disposed
        ' first.
        Directory.Delete(folder, True)
    End Sub

    Private Function ViewedText() As String
        ' Reads the private strText field of the form's viewer, which holds the text it was given
        ' to show.
        Return Field(Of String)(Viewer(form), "strText")
    End Function

    <Fact>
    Public Sub OpenWithRedirectedIOShowsTheTextAndNamesItInTheTitle()
        Click(form, "RedirectedIOToolStripMenuItem")
        Assert.True(Field(Of ToolStripMenuItem)(form, "RedirectedIOToolStripMenuItem").Checked)
        Try
            ChooseFile(Sub() Click(form, "OpenToolStripMenuItem"), Path.Combine(folder, "notes.txt"))
            Assert.Equal("plain notes" & vbLf & "second line", ViewedText())
            Assert.Equal("VB Simple notes.txt - Text(1170)", form.Text)
            Assert.Equal(Path.Combine(folder, "notes.txt"), Viewer(form).FileInfoName)
        Finally
            ' Clicking the item again undoes the toggle even when an assertion above throws.
            Click(form, "RedirectedIOToolStripMenuItem")
        End Try
    End Sub

    <Fact>
    Public Sub OpenThroughTheFileSystemShowsTheTextAndNamesItInTheTitle()
        ChooseFile(Sub() Click(form, "OpenToolStripMenuItem"), Path.Combine(folder, "notes.txt"))
        Assert.Equal("plain notes" & vbLf & "second line", ViewedText())
        Assert.Equal("VB Simple notes.txt - Text(1170)", form.Text)
    End Sub

    <Fact>
    Public Sub ExtendedFITellsAnHtmlFileApart()
        ' Without ExtendedFI the page is titled as Text(1170). With it checked, the same file is
        ' titled HTML(1101).
        ChooseFile(Sub() Click(form, "OpenToolStripMenuItem"), Path.Combine(folder, "page.htm"))
        Assert.Equal("VB Simple page.htm - Text(1170)", form.Text)
        Click(form, "ExtendedFIToolStripMenuItem")
        Try
            ChooseFile(Sub() Click(form, "OpenToolStripMenuItem"), Path.Combine(folder, "page.htm"))
            Assert.Equal("VB Simple page.htm - HTML(1101)", form.Text)
        Finally
            Click(form, "ExtendedFIToolStripMenuItem")
        End Try
    End Sub

    <Fact>
    Public Sub CancelledOpenResetsTheTitle()
        ChooseFile(Sub() Click(form, "OpenToolStripMenuItem"), Path.Combine(folder, "notes.txt"))
        ' Cancelling the dialog after a successful open leaves only the bare "VB Simple" title.
        WithDialog(Sub() Click(form, "OpenToolStripMenuItem"), "Cancel")
        Assert.Equal("VB Simple", form.Text)
    End Sub

End Class
