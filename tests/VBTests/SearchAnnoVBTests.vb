Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports CSharpTests.FormDriver

Public Class SearchAnnoVBTests

    ' InStr as the form calls it matches case: only the lower-case "the" is highlighted.
    Private Shared Function LowerCaseMatches() As List(Of Integer)
        ' Expected positions come from the same Annotate file the form loads at start-up, so these
        ' tests follow whatever that file holds.
        Dim text As String = File.ReadAllText(OITUtilities.MiscUtils.GetAnnotateFilename())
        Dim found As New List(Of Integer)
        ' Ordinal comparison keeps the search case-sensitive, so "The" and "THE" are not counted.
        Dim at As Integer = text.IndexOf("the", StringComparison.Ordinal)
        While at >= 0
            found.Add(at)
            ' The next search starts just past the three matched characters, and the loop ends
            ' when IndexOf returns -1. A file without "the" gives an empty list.
            at = text.IndexOf("the", at + 3, StringComparison.Ordinal)
        End While
        Return found
    End Function

    ''' <summary>
    ''' Each test builds and shows its own form, and the test's Using block disposes it afterwards.
    ''' </summary>
    Private Shared Function StartedForm() As Form
        Dim form As New Global.SearchAnnoVB.SearchAnnoVB()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartHighlightsEachLowerCaseTheInThreeRotatingStyles()
        Using form As Form = StartedForm()
            Dim expected As List(Of Integer) = LowerCaseMatches()
            Assert.Equal("VB SearchAnno Annotate.doc - Text(1170)", form.Text)
            ' The item walk must reproduce every match in order. The S1, S2 and S3 walks are
            ' checked against the subsets that Every picks from the same list by style number.
            Assert.Equal(expected, Walk(form, "FirstItemToolStripMenuItem", "NextItemtoolStripMenuItem"))
            Assert.Equal(Every(expected, 1), Walk(form, "FirstS1ToolStripMenuItem", "NextS1toolStripMenuItem"))
            Assert.Equal(Every(expected, 2), Walk(form, "FirstS2ToolStripMenuItem", "NextS2toolStripMenuItem"))
            Assert.Equal(Every(expected, 3), Walk(form, "FirstS3ToolStripMenuItem", "NextS3toolStripMenuItem"))
        End Using
    End Sub

    <Fact>
    Public Sub OpenHighlightsATheThatBeginsTheTextOrFollowsAnother()
        Dim document As String = Path.Combine(Path.GetTempPath(), "searchannovb-" & Guid.NewGuid().ToString() & ".txt")
        ' The expected offsets are 0, 15 and 18: the "the" at the start, then the two back-to-back
        ' copies in "thethe" at 15 and 18.
        File.WriteAllText(document, "the cat sat on thethe mat")
        Using form As Form = StartedForm()
            ChooseFile(Sub() Click(form, "OpenToolStripMenuItem"), document)
            Assert.Equal(New List(Of Integer) From {0, 15, 18}, Walk(form, "FirstItemToolStripMenuItem", "NextItemtoolStripMenuItem"))
        End Using
        File.Delete(document)
    End Sub

    <Fact>
    Public Sub NextMenuAndNextItemGoToTheNextAnnotation()
        Using form As Form = StartedForm()
            Dim expected As List(Of Integer) = LowerCaseMatches()
            ' After First selects match 0, the plain next menu item moves to match 1 and the
            ' next-item entry moves to match 2. Each selection pair is a start offset and 3, the
            ' length of "the".
            Click(form, "FirstItemToolStripMenuItem")
            Click(form, "nextToolStripMenuItem")
            Assert.Equal(New Integer() {expected(1), 3}, Selection(form))
            Click(form, "NextItemtoolStripMenuItem")
            Assert.Equal(New Integer() {expected(2), 3}, Selection(form))
        End Using
    End Sub

    <Fact>
    Public Sub FirstAndLastOfAStyle()
        Using form As Form = StartedForm()
            Dim style2 As List(Of Integer) = Every(LowerCaseMatches(), 2)
            ' Last is clicked before First, so the second assertion shows the selection moving
            ' back to the first style-2 match.
            Click(form, "LastS2toolStripMenuItem")
            Assert.Equal(New Integer() {style2.Last(), 3}, Selection(form))
            Click(form, "FirstS2ToolStripMenuItem")
            Assert.Equal(New Integer() {style2.First(), 3}, Selection(form))
        End Using
    End Sub

    <Fact>
    Public Sub EnableUnicodeReloadsTheFile()
        Using form As Form = StartedForm()
            Click(form, "EnableUnicodeToolStripMenuItem")
            Assert.True(Field(Of ToolStripMenuItem)(form, "EnableUnicodeToolStripMenuItem").Checked)
            Assert.Equal(-1, Viewer(form).SystemUnicode)
            Assert.Equal(OITUtilities.MiscUtils.GetAnnotateFilename(), Viewer(form).FileInfoName)
            ' The reload views the file anew, without the highlights of the first open.
            Assert.Empty(Walk(form, "FirstItemToolStripMenuItem", "NextItemtoolStripMenuItem"))
        End Using
    End Sub

    <Fact>
    Public Sub CloseThenReturnHighlightsAgain()
        Using form As Form = StartedForm()
            ' With the document closed, the title drops the file name and no highlight is left to
            ' walk. Return brings back both the title and the full match list.
            Click(form, "closeToolStripMenuItem1")
            Assert.Equal("VB SearchAnno", form.Text)
            Assert.Empty(Walk(form, "FirstItemToolStripMenuItem", "NextItemtoolStripMenuItem"))
            Click(form, "returnToolStripMenuItem1")
            Assert.Equal("VB SearchAnno Annotate.doc - Text(1170)", form.Text)
            Assert.Equal(LowerCaseMatches(), Walk(form, "FirstItemToolStripMenuItem", "NextItemtoolStripMenuItem"))
        End Using
    End Sub

End Class
